Namespace Global.DordaFen
Partial Class NewPartyHead
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim LedGenStatusLabel As System.Windows.Forms.Label
        Dim LedPrefixLabel As System.Windows.Forms.Label
        Dim LedStartingLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NewPartyHead))
        Me.Button4 = New System.Windows.Forms.Button()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.DisplayNameTxt = New System.Windows.Forms.TextBox()
        Me.StateListTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DordaFenDBDataSet = New DordaFen.DordaFenDBDataSet()
        Me.TaxCategoryHeadBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DiscPerTxt = New System.Windows.Forms.TextBox()
        Me.MOPCmb = New System.Windows.Forms.ComboBox()
        Me.PriceListCmb = New System.Windows.Forms.ComboBox()
        Me.Button36 = New System.Windows.Forms.Button()
        Me.Button37 = New System.Windows.Forms.Button()
        Me.Button38 = New System.Windows.Forms.Button()
        Me.AreaPartyTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Button34 = New System.Windows.Forms.Button()
        Me.EmailTxt = New System.Windows.Forms.TextBox()
        Me.CriditDaysAction = New System.Windows.Forms.ComboBox()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.CreditLimitDaysTxt = New System.Windows.Forms.TextBox()
        Me.CreditLimitAmtAction = New System.Windows.Forms.ComboBox()
        Me.Button25 = New System.Windows.Forms.Button()
        Me.DescriptionTxt = New System.Windows.Forms.TextBox()
        Me.Button27 = New System.Windows.Forms.Button()
        Me.AddressTxt = New System.Windows.Forms.TextBox()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.MobNoTxt = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.TaxRegNo = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.LedIdTxt = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.LedNameTxt = New System.Windows.Forms.TextBox()
        Me.SaveBtn2 = New System.Windows.Forms.Button()
        Me.CreditLimitAmtTxt = New System.Windows.Forms.TextBox()
        Me.AreaPartyTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.AreaPartyTBLTableAdapter()
        Me.saveclose = New System.Windows.Forms.Button()
        Me.StateListTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.StateListTBLTableAdapter()
        Me.TaxCategoryHeadTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.TaxCategoryHeadTableAdapter()
        Me.pernewtxt = New System.Windows.Forms.TextBox()
        Me.MoveLbl = New System.Windows.Forms.Label()
        Me.LedgerHeadTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LedgerHeadTblTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.LedgerHeadTblTableAdapter()
        Me.TableAdapterManager = New DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager()
        Me.LedgerHeadTblDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LedgID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LedDisplayName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LedMobNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Fixlinetxt = New System.Windows.Forms.TextBox()
        Me.DefTaxCalcCmb = New System.Windows.Forms.ComboBox()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.SerialsLedTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SerialsLedTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.SerialsLedTBLTableAdapter()
        Me.LedGenStatusTextBox = New System.Windows.Forms.TextBox()
        Me.LedPrefixTextBox = New System.Windows.Forms.TextBox()
        Me.LedStartingTextBox = New System.Windows.Forms.TextBox()
        Me.AD1 = New System.Windows.Forms.TextBox()
        Me.AD2 = New System.Windows.Forms.TextBox()
        Me.AD3 = New System.Windows.Forms.TextBox()
        Me.AD4 = New System.Windows.Forms.TextBox()
        Me.LedgerHeadTblBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.FillByLedLedgerTypeToolStrip = New System.Windows.Forms.ToolStrip()
        Me.LedLedgerTypeToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.LedLedgerTypeToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByLedLedgerTypeToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ShelfRentTXT = New System.Windows.Forms.TextBox()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.NextBtn1 = New System.Windows.Forms.Button()
        Me.CountryCodeTXT = New System.Windows.Forms.TextBox()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.CityTXT = New System.Windows.Forms.TextBox()
        Me.Button23 = New System.Windows.Forms.Button()
        Me.FlatTXT = New System.Windows.Forms.TextBox()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.BldgTXT = New System.Windows.Forms.TextBox()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.BlockTXT = New System.Windows.Forms.TextBox()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.StreetTXT = New System.Windows.Forms.TextBox()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.CRTxt = New System.Windows.Forms.TextBox()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.StateCodeTxt = New System.Windows.Forms.TextBox()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.Button35 = New System.Windows.Forms.Button()
        Me.AreaCmb = New System.Windows.Forms.ComboBox()
        Me.AddBtn = New System.Windows.Forms.Button()
        Me.LedStateComboBox = New System.Windows.Forms.ComboBox()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.CreditLimitApplicableChk = New System.Windows.Forms.CheckBox()
        Me.PreviousBtn1 = New System.Windows.Forms.Button()
        Me.NextBtn2 = New System.Windows.Forms.Button()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.PreviousBtn2 = New System.Windows.Forms.Button()
        Me.CountryTxt = New System.Windows.Forms.TextBox()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.PartyCategoryCmb = New System.Windows.Forms.ComboBox()
        LedGenStatusLabel = New System.Windows.Forms.Label()
        LedPrefixLabel = New System.Windows.Forms.Label()
        LedStartingLabel = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        CType(Me.StateListTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TaxCategoryHeadBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AreaPartyTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerHeadTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerHeadTblDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SerialsLedTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerHeadTblBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FillByLedLedgerTypeToolStrip.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.SuspendLayout()
        '
        'LedGenStatusLabel
        '
        LedGenStatusLabel.AutoSize = True
        LedGenStatusLabel.Location = New System.Drawing.Point(892, 413)
        LedGenStatusLabel.Name = "LedGenStatusLabel"
        LedGenStatusLabel.Size = New System.Drawing.Size(84, 13)
        LedGenStatusLabel.TabIndex = 0
        LedGenStatusLabel.Text = "Led Gen Status:"
        '
        'LedPrefixLabel
        '
        LedPrefixLabel.AutoSize = True
        LedPrefixLabel.Location = New System.Drawing.Point(919, 439)
        LedPrefixLabel.Name = "LedPrefixLabel"
        LedPrefixLabel.Size = New System.Drawing.Size(57, 13)
        LedPrefixLabel.TabIndex = 2
        LedPrefixLabel.Text = "Led Prefix:"
        '
        'LedStartingLabel
        '
        LedStartingLabel.AutoSize = True
        LedStartingLabel.Location = New System.Drawing.Point(909, 465)
        LedStartingLabel.Name = "LedStartingLabel"
        LedStartingLabel.Size = New System.Drawing.Size(67, 13)
        LedStartingLabel.TabIndex = 0
        LedStartingLabel.Text = "Led Starting:"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(6, 110)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(DatabaseTimeout, 13)
        Label1.TabIndex = 600
        Label1.Text = "Description"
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
        Me.Button4.Location = New System.Drawing.Point(473, 0)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(86, 33)
        Me.Button4.TabIndex = 41
        Me.Button4.TabStop = False
        Me.Button4.Text = "X"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape2.BorderColor = System.Drawing.Color.Teal
        Me.RectangleShape2.BorderWidth = 6
        Me.RectangleShape2.Location = New System.Drawing.Point(928, 306)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(49, 18)
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(559, 640)
        Me.ShapeContainer1.TabIndex = 402
        Me.ShapeContainer1.TabStop = False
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
        Me.Button13.Location = New System.Drawing.Point(19, 100)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(89, 22)
        Me.Button13.TabIndex = 442
        Me.Button13.TabStop = False
        Me.Button13.Text = "Name On Print"
        Me.Button13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button13.UseVisualStyleBackColor = False
        '
        'DisplayNameTxt
        '
        Me.DisplayNameTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DisplayNameTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DisplayNameTxt.Location = New System.Drawing.Point(108, 100)
        Me.DisplayNameTxt.Name = "DisplayNameTxt"
        Me.DisplayNameTxt.Size = New System.Drawing.Size(429, 22)
        Me.DisplayNameTxt.TabIndex = 3
        '
        'StateListTBLBindingSource
        '
        Me.StateListTBLBindingSource.DataMember = "StateListTBL"
        Me.StateListTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'DordaFenDBDataSet
        '
        Me.DordaFenDBDataSet.DataSetName = "DordaFenDBDataSet"
        Me.DordaFenDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TaxCategoryHeadBindingSource
        '
        Me.TaxCategoryHeadBindingSource.DataMember = "TaxCategoryHead"
        Me.TaxCategoryHeadBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'DiscPerTxt
        '
        Me.DiscPerTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DiscPerTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DiscPerTxt.Location = New System.Drawing.Point(221, 100)
        Me.DiscPerTxt.Name = "DiscPerTxt"
        Me.DiscPerTxt.Size = New System.Drawing.Size(180, 22)
        Me.DiscPerTxt.TabIndex = 36
        '
        'MOPCmb
        '
        Me.MOPCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MOPCmb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MOPCmb.FormattingEnabled = True
        Me.MOPCmb.Items.AddRange(New Object() {"Cash", "Bank", "Credit", "Mixed", "None"})
        Me.MOPCmb.Location = New System.Drawing.Point(221, 185)
        Me.MOPCmb.Name = "MOPCmb"
        Me.MOPCmb.Size = New System.Drawing.Size(180, 23)
        Me.MOPCmb.TabIndex = 39
        '
        'PriceListCmb
        '
        Me.PriceListCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PriceListCmb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PriceListCmb.FormattingEnabled = True
        Me.PriceListCmb.Items.AddRange(New Object() {"Cost Price", "Retail Price", "WholeSale Price", "Maximum Retail Price", "PriceList01", "PriceList02", "PriceList03", "PriceList04", "PriceList05"})
        Me.PriceListCmb.Location = New System.Drawing.Point(221, 157)
        Me.PriceListCmb.Name = "PriceListCmb"
        Me.PriceListCmb.Size = New System.Drawing.Size(180, 23)
        Me.PriceListCmb.TabIndex = 38
        '
        'Button36
        '
        Me.Button36.BackColor = System.Drawing.Color.Teal
        Me.Button36.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Button36.FlatAppearance.BorderSize = 0
        Me.Button36.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button36.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button36.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button36.ForeColor = System.Drawing.Color.White
        Me.Button36.Location = New System.Drawing.Point(109, 100)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(112, 22)
        Me.Button36.TabIndex = 439
        Me.Button36.TabStop = False
        Me.Button36.Text = "Default Discount %"
        Me.Button36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button36.UseVisualStyleBackColor = False
        '
        'Button37
        '
        Me.Button37.BackColor = System.Drawing.Color.Teal
        Me.Button37.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Button37.FlatAppearance.BorderSize = 0
        Me.Button37.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button37.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button37.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button37.ForeColor = System.Drawing.Color.White
        Me.Button37.Location = New System.Drawing.Point(109, 185)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(112, 23)
        Me.Button37.TabIndex = 438
        Me.Button37.TabStop = False
        Me.Button37.Text = "Default MOP"
        Me.Button37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button37.UseVisualStyleBackColor = False
        '
        'Button38
        '
        Me.Button38.BackColor = System.Drawing.Color.Teal
        Me.Button38.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Button38.FlatAppearance.BorderSize = 0
        Me.Button38.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button38.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button38.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button38.ForeColor = System.Drawing.Color.White
        Me.Button38.Location = New System.Drawing.Point(109, 157)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(112, 23)
        Me.Button38.TabIndex = 437
        Me.Button38.TabStop = False
        Me.Button38.Text = "Default Price List"
        Me.Button38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button38.UseVisualStyleBackColor = False
        '
        'AreaPartyTBLBindingSource
        '
        Me.AreaPartyTBLBindingSource.DataMember = "AreaPartyTBL"
        Me.AreaPartyTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'Button34
        '
        Me.Button34.BackColor = System.Drawing.Color.Teal
        Me.Button34.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Button34.FlatAppearance.BorderSize = 0
        Me.Button34.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button34.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button34.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button34.ForeColor = System.Drawing.Color.White
        Me.Button34.Location = New System.Drawing.Point(19, 158)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(89, 22)
        Me.Button34.TabIndex = 435
        Me.Button34.TabStop = False
        Me.Button34.Text = "Email"
        Me.Button34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button34.UseVisualStyleBackColor = False
        '
        'EmailTxt
        '
        Me.EmailTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EmailTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmailTxt.Location = New System.Drawing.Point(108, 158)
        Me.EmailTxt.Name = "EmailTxt"
        Me.EmailTxt.Size = New System.Drawing.Size(155, 22)
        Me.EmailTxt.TabIndex = 6
        '
        'CriditDaysAction
        '
        Me.CriditDaysAction.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CriditDaysAction.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CriditDaysAction.FormattingEnabled = True
        Me.CriditDaysAction.Items.AddRange(New Object() {"ALLOW", "BLOCK", "WARN"})
        Me.CriditDaysAction.Location = New System.Drawing.Point(257, 66)
        Me.CriditDaysAction.Name = "CriditDaysAction"
        Me.CriditDaysAction.Size = New System.Drawing.Size(112, 23)
        Me.CriditDaysAction.TabIndex = 31
        Me.CriditDaysAction.Visible = False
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
        Me.Button10.Location = New System.Drawing.Point(257, 24)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(112, 22)
        Me.Button10.TabIndex = 434
        Me.Button10.TabStop = False
        Me.Button10.Text = "Credit Limit Days"
        Me.Button10.UseVisualStyleBackColor = False
        Me.Button10.Visible = False
        '
        'CreditLimitDaysTxt
        '
        Me.CreditLimitDaysTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CreditLimitDaysTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CreditLimitDaysTxt.Location = New System.Drawing.Point(257, 45)
        Me.CreditLimitDaysTxt.Name = "CreditLimitDaysTxt"
        Me.CreditLimitDaysTxt.Size = New System.Drawing.Size(112, 22)
        Me.CreditLimitDaysTxt.TabIndex = 29
        Me.CreditLimitDaysTxt.Text = "90"
        Me.CreditLimitDaysTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CreditLimitDaysTxt.Visible = False
        '
        'CreditLimitAmtAction
        '
        Me.CreditLimitAmtAction.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CreditLimitAmtAction.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CreditLimitAmtAction.FormattingEnabled = True
        Me.CreditLimitAmtAction.Items.AddRange(New Object() {"ALLOW", "BLOCK", "WARN"})
        Me.CreditLimitAmtAction.Location = New System.Drawing.Point(387, 66)
        Me.CreditLimitAmtAction.Name = "CreditLimitAmtAction"
        Me.CreditLimitAmtAction.Size = New System.Drawing.Size(112, 23)
        Me.CreditLimitAmtAction.TabIndex = 32
        Me.CreditLimitAmtAction.Visible = False
        '
        'Button25
        '
        Me.Button25.BackColor = System.Drawing.Color.Teal
        Me.Button25.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Button25.FlatAppearance.BorderSize = 0
        Me.Button25.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button25.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button25.ForeColor = System.Drawing.Color.White
        Me.Button25.Location = New System.Drawing.Point(387, 24)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(112, 22)
        Me.Button25.TabIndex = 433
        Me.Button25.TabStop = False
        Me.Button25.Text = "Credit Limit Amt"
        Me.Button25.UseVisualStyleBackColor = False
        Me.Button25.Visible = False
        '
        'DescriptionTxt
        '
        Me.DescriptionTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DescriptionTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescriptionTxt.Location = New System.Drawing.Point(7, 126)
        Me.DescriptionTxt.Multiline = True
        Me.DescriptionTxt.Name = "DescriptionTxt"
        Me.DescriptionTxt.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.DescriptionTxt.Size = New System.Drawing.Size(520, 217)
        Me.DescriptionTxt.TabIndex = 33
        '
        'Button27
        '
        Me.Button27.BackColor = System.Drawing.Color.Teal
        Me.Button27.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Button27.FlatAppearance.BorderSize = 0
        Me.Button27.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button27.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button27.ForeColor = System.Drawing.Color.White
        Me.Button27.Location = New System.Drawing.Point(7, 251)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(89, 85)
        Me.Button27.TabIndex = 431
        Me.Button27.TabStop = False
        Me.Button27.Text = "Address"
        Me.Button27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button27.UseVisualStyleBackColor = False
        '
        'AddressTxt
        '
        Me.AddressTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AddressTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddressTxt.Location = New System.Drawing.Point(895, 488)
        Me.AddressTxt.Multiline = True
        Me.AddressTxt.Name = "AddressTxt"
        Me.AddressTxt.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.AddressTxt.Size = New System.Drawing.Size(247, 67)
        Me.AddressTxt.TabIndex = 300
        Me.AddressTxt.TabStop = False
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
        Me.Button7.Location = New System.Drawing.Point(19, 129)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(89, 22)
        Me.Button7.TabIndex = 430
        Me.Button7.TabStop = False
        Me.Button7.Text = "Mobile Number"
        Me.Button7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button7.UseVisualStyleBackColor = False
        '
        'MobNoTxt
        '
        Me.MobNoTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MobNoTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MobNoTxt.Location = New System.Drawing.Point(108, 129)
        Me.MobNoTxt.Name = "MobNoTxt"
        Me.MobNoTxt.Size = New System.Drawing.Size(155, 22)
        Me.MobNoTxt.TabIndex = 4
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
        Me.Button3.Location = New System.Drawing.Point(269, 158)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(89, 22)
        Me.Button3.TabIndex = 427
        Me.Button3.TabStop = False
        Me.Button3.Text = "Tax Reg No"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.UseVisualStyleBackColor = False
        '
        'TaxRegNo
        '
        Me.TaxRegNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TaxRegNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaxRegNo.Location = New System.Drawing.Point(358, 158)
        Me.TaxRegNo.Name = "TaxRegNo"
        Me.TaxRegNo.Size = New System.Drawing.Size(179, 22)
        Me.TaxRegNo.TabIndex = 7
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
        Me.Button2.Location = New System.Drawing.Point(19, 72)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(89, 22)
        Me.Button2.TabIndex = 426
        Me.Button2.TabStop = False
        Me.Button2.Text = "ID"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.UseVisualStyleBackColor = False
        '
        'LedIdTxt
        '
        Me.LedIdTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LedIdTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LedIdTxt.Location = New System.Drawing.Point(108, 72)
        Me.LedIdTxt.Name = "LedIdTxt"
        Me.LedIdTxt.Size = New System.Drawing.Size(429, 22)
        Me.LedIdTxt.TabIndex = 2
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
        Me.Button1.Location = New System.Drawing.Point(19, 44)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(89, 22)
        Me.Button1.TabIndex = 425
        Me.Button1.TabStop = False
        Me.Button1.Text = "Name"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.UseVisualStyleBackColor = False
        '
        'LedNameTxt
        '
        Me.LedNameTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LedNameTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LedNameTxt.Location = New System.Drawing.Point(108, 44)
        Me.LedNameTxt.Name = "LedNameTxt"
        Me.LedNameTxt.Size = New System.Drawing.Size(429, 22)
        Me.LedNameTxt.TabIndex = 1
        '
        'SaveBtn2
        '
        Me.SaveBtn2.BackColor = System.Drawing.Color.Teal
        Me.SaveBtn2.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.SaveBtn2.FlatAppearance.BorderSize = 0
        Me.SaveBtn2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.SaveBtn2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.SaveBtn2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SaveBtn2.ForeColor = System.Drawing.Color.White
        Me.SaveBtn2.Location = New System.Drawing.Point(1020, 570)
        Me.SaveBtn2.Name = "SaveBtn2"
        Me.SaveBtn2.Size = New System.Drawing.Size(122, 32)
        Me.SaveBtn2.TabIndex = 25
        Me.SaveBtn2.TabStop = False
        Me.SaveBtn2.Text = "Save And New"
        Me.SaveBtn2.UseVisualStyleBackColor = False
        '
        'CreditLimitAmtTxt
        '
        Me.CreditLimitAmtTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CreditLimitAmtTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CreditLimitAmtTxt.Location = New System.Drawing.Point(387, 45)
        Me.CreditLimitAmtTxt.Name = "CreditLimitAmtTxt"
        Me.CreditLimitAmtTxt.Size = New System.Drawing.Size(112, 22)
        Me.CreditLimitAmtTxt.TabIndex = 30
        Me.CreditLimitAmtTxt.Text = "90"
        Me.CreditLimitAmtTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CreditLimitAmtTxt.Visible = False
        '
        'AreaPartyTBLTableAdapter
        '
        Me.AreaPartyTBLTableAdapter.ClearBeforeFill = True
        '
        'saveclose
        '
        Me.saveclose.BackColor = System.Drawing.Color.Teal
        Me.saveclose.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.saveclose.FlatAppearance.BorderSize = 0
        Me.saveclose.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.saveclose.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.saveclose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.saveclose.ForeColor = System.Drawing.Color.White
        Me.saveclose.Location = New System.Drawing.Point(364, 349)
        Me.saveclose.Name = "saveclose"
        Me.saveclose.Size = New System.Drawing.Size(161, 32)
        Me.saveclose.TabIndex = 42
        Me.saveclose.Text = "Save"
        Me.saveclose.UseVisualStyleBackColor = False
        '
        'StateListTBLTableAdapter
        '
        Me.StateListTBLTableAdapter.ClearBeforeFill = True
        '
        'TaxCategoryHeadTableAdapter
        '
        Me.TaxCategoryHeadTableAdapter.ClearBeforeFill = True
        '
        'pernewtxt
        '
        Me.pernewtxt.Enabled = False
        Me.pernewtxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pernewtxt.Location = New System.Drawing.Point(944, 347)
        Me.pernewtxt.Name = "pernewtxt"
        Me.pernewtxt.Size = New System.Drawing.Size(114, 22)
        Me.pernewtxt.TabIndex = 443
        Me.pernewtxt.TabStop = False
        '
        'MoveLbl
        '
        Me.MoveLbl.BackColor = System.Drawing.Color.Teal
        Me.MoveLbl.Dock = System.Windows.Forms.DockStyle.Top
        Me.MoveLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MoveLbl.ForeColor = System.Drawing.Color.White
        Me.MoveLbl.Location = New System.Drawing.Point(0, 0)
        Me.MoveLbl.Name = "MoveLbl"
        Me.MoveLbl.Size = New System.Drawing.Size(559, 33)
        Me.MoveLbl.TabIndex = 444
        Me.MoveLbl.Text = "  Party"
        Me.MoveLbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LedgerHeadTblBindingSource
        '
        Me.LedgerHeadTblBindingSource.DataMember = "LedgerHeadTbl"
        Me.LedgerHeadTblBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'LedgerHeadTblTableAdapter
        '
        Me.LedgerHeadTblTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.AccountGroupHeadTableAdapter = Nothing
        Me.TableAdapterManager.AccountUndersTblTableAdapter = Nothing
        Me.TableAdapterManager.AccTBtblTableAdapter = Nothing
        Me.TableAdapterManager.ActivityMonitor2TableAdapter = Nothing
        Me.TableAdapterManager.AlternativeItemsTableAdapter = Nothing
        Me.TableAdapterManager.AMCTBLTableAdapter = Nothing
        Me.TableAdapterManager.AreaPartyTBLTableAdapter = Me.AreaPartyTBLTableAdapter
        Me.TableAdapterManager.AttachDocTblTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.BalanceSheetAssetsTableAdapter = Nothing
        Me.TableAdapterManager.BalanceSheetLiabilitiesTableAdapter = Nothing
        Me.TableAdapterManager.BalanceSheetVerticalTBLTableAdapter = Nothing
        Me.TableAdapterManager.BarcodeImageTblTableAdapter = Nothing
        Me.TableAdapterManager.BatchAutoGenTableAdapter = Nothing
        Me.TableAdapterManager.BatchHeadTableAdapter = Nothing
        Me.TableAdapterManager.BranchHeadTblTableAdapter = Nothing
        Me.TableAdapterManager.BudgetAssignTableAdapter = Nothing
        Me.TableAdapterManager.BudgetMainTableAdapter = Nothing
        Me.TableAdapterManager.BVSettleTableAdapter = Nothing
        Me.TableAdapterManager.CategoryHeadTableAdapter = Nothing
        Me.TableAdapterManager.ChartOfAccountsTableAdapter = Nothing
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
        Me.TableAdapterManager.DaySummaryCategoryTableAdapter = Nothing
        Me.TableAdapterManager.DaySummaryItemTableAdapter = Nothing
        Me.TableAdapterManager.DBverTBLTableAdapter = Nothing
        Me.TableAdapterManager.E_Invoice_Attempt_V1TableAdapter = Nothing
        Me.TableAdapterManager.E_Invoice_Device_V1TableAdapter = Nothing
        Me.TableAdapterManager.E_Invoice_Document_V1TableAdapter = Nothing
        Me.TableAdapterManager.E_Invoice_Header_V1TableAdapter = Nothing
        Me.TableAdapterManager.E_Invoice_Items_V1TableAdapter = Nothing
        Me.TableAdapterManager.E_Invoice_VATBreakdown_V1TableAdapter = Nothing
        Me.TableAdapterManager.ERGTableAdapter = Nothing
        Me.TableAdapterManager.FinancialYearTBLTableAdapter = Nothing
        Me.TableAdapterManager.FTP_TblTableAdapter = Nothing
        Me.TableAdapterManager.InquiryListTblTableAdapter = Nothing
        Me.TableAdapterManager.InquiryStatusTblTableAdapter = Nothing
        Me.TableAdapterManager.ItemAddonsTableAdapter = Nothing
        Me.TableAdapterManager.ItemDescriptionTableAdapter = Nothing
        Me.TableAdapterManager.ItemGroupTblTableAdapter = Nothing
        Me.TableAdapterManager.ItemHeadSettingsTableAdapter = Nothing
        Me.TableAdapterManager.ItemHeadTblTableAdapter = Nothing
        Me.TableAdapterManager.ItemMasterEnableTableAdapter = Nothing
        Me.TableAdapterManager.KOT_ItemsTableAdapter = Nothing
        Me.TableAdapterManager.KOT_OrderSectionHeadTableAdapter = Nothing
        Me.TableAdapterManager.KOT_OrdersV2TableAdapter = Nothing
        Me.TableAdapterManager.KOTStatusTBLTableAdapter = Nothing
        Me.TableAdapterManager.LedgerAllMainTableAdapter = Nothing
        Me.TableAdapterManager.LedgerHeadTblTableAdapter = Me.LedgerHeadTblTableAdapter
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
        Me.TableAdapterManager.OrderTBLTableAdapter = Nothing
        Me.TableAdapterManager.PandLAccountTableAdapter = Nothing
        Me.TableAdapterManager.PandLVerticalTBLTableAdapter = Nothing
        Me.TableAdapterManager.PartyDataTableAdapter = Nothing
        Me.TableAdapterManager.PaymentFileTBLTableAdapter = Nothing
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
        Me.TableAdapterManager.ShiftsTableAdapter = Nothing
        Me.TableAdapterManager.ShiftTenderTblTableAdapter = Nothing
        Me.TableAdapterManager.SMSSettingsTBLTableAdapter = Nothing
        Me.TableAdapterManager.SMSStoreTBLTableAdapter = Nothing
        Me.TableAdapterManager.SMSTemplateTBLTableAdapter = Nothing
        Me.TableAdapterManager.StateListTBLTableAdapter = Me.StateListTBLTableAdapter
        Me.TableAdapterManager.StkRptWidthRpTableAdapter = Nothing
        Me.TableAdapterManager.StockLocationHeadTableAdapter = Nothing
        Me.TableAdapterManager.StockOrderRequestTableAdapter = Nothing
        Me.TableAdapterManager.SummarisedTraItmRptTableAdapter = Nothing
        Me.TableAdapterManager.SummariseSingleRptTableAdapter = Nothing
        Me.TableAdapterManager.TaxCategoryHeadTableAdapter = Me.TaxCategoryHeadTableAdapter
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
        Me.TableAdapterManager.WIPCategoryHeadTableAdapter = Nothing
        Me.TableAdapterManager.WIPNotesTableAdapter = Nothing
        Me.TableAdapterManager.WIPStagesTableAdapter = Nothing
        Me.TableAdapterManager.YearEndBalanceTBLTableAdapter = Nothing
        Me.TableAdapterManager.ZPOSReportTableAdapter = Nothing
        '
        'LedgerHeadTblDataGridView
        '
        Me.LedgerHeadTblDataGridView.AllowUserToAddRows = False
        Me.LedgerHeadTblDataGridView.AllowUserToDeleteRows = False
        Me.LedgerHeadTblDataGridView.AutoGenerateColumns = False
        Me.LedgerHeadTblDataGridView.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.LedgerHeadTblDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LedgerHeadTblDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.LedgerHeadTblDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.LedgerHeadTblDataGridView.ColumnHeadersVisible = False
        Me.LedgerHeadTblDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.LedgID, Me.LedDisplayName, Me.LedMobNo})
        Me.LedgerHeadTblDataGridView.DataSource = Me.LedgerHeadTblBindingSource
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.LedgerHeadTblDataGridView.DefaultCellStyle = DataGridViewCellStyle3
        Me.LedgerHeadTblDataGridView.Location = New System.Drawing.Point(944, 72)
        Me.LedgerHeadTblDataGridView.Name = "LedgerHeadTblDataGridView"
        Me.LedgerHeadTblDataGridView.ReadOnly = True
        Me.LedgerHeadTblDataGridView.RowHeadersVisible = False
        Me.LedgerHeadTblDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.LedgerHeadTblDataGridView.Size = New System.Drawing.Size(97, 200)
        Me.LedgerHeadTblDataGridView.TabIndex = 445
        Me.LedgerHeadTblDataGridView.TabStop = False
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "LedName"
        Me.DataGridViewTextBoxColumn2.HeaderText = "LedName"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Visible = False
        Me.DataGridViewTextBoxColumn2.Width = 300
        '
        'LedgID
        '
        Me.LedgID.DataPropertyName = "LedgID"
        Me.LedgID.HeaderText = "LedgID"
        Me.LedgID.Name = "LedgID"
        Me.LedgID.ReadOnly = True
        Me.LedgID.Visible = False
        Me.LedgID.Width = 300
        '
        'LedDisplayName
        '
        Me.LedDisplayName.DataPropertyName = "LedDisplayName"
        Me.LedDisplayName.HeaderText = "LedDisplayName"
        Me.LedDisplayName.Name = "LedDisplayName"
        Me.LedDisplayName.ReadOnly = True
        Me.LedDisplayName.Visible = False
        Me.LedDisplayName.Width = 300
        '
        'LedMobNo
        '
        Me.LedMobNo.DataPropertyName = "LedMobNo"
        Me.LedMobNo.HeaderText = "LedMobNo"
        Me.LedMobNo.Name = "LedMobNo"
        Me.LedMobNo.ReadOnly = True
        Me.LedMobNo.Visible = False
        Me.LedMobNo.Width = 300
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
        Me.Button5.Location = New System.Drawing.Point(269, 129)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(89, 22)
        Me.Button5.TabIndex = 447
        Me.Button5.TabStop = False
        Me.Button5.Text = "Fixed Phone"
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Fixlinetxt
        '
        Me.Fixlinetxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Fixlinetxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fixlinetxt.Location = New System.Drawing.Point(358, 129)
        Me.Fixlinetxt.Name = "Fixlinetxt"
        Me.Fixlinetxt.Size = New System.Drawing.Size(179, 22)
        Me.Fixlinetxt.TabIndex = 5
        '
        'DefTaxCalcCmb
        '
        Me.DefTaxCalcCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DefTaxCalcCmb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DefTaxCalcCmb.FormattingEnabled = True
        Me.DefTaxCalcCmb.Items.AddRange(New Object() {"Rate Included Tax", "Rate Excluded Tax", "Without Tax"})
        Me.DefTaxCalcCmb.Location = New System.Drawing.Point(221, 128)
        Me.DefTaxCalcCmb.Name = "DefTaxCalcCmb"
        Me.DefTaxCalcCmb.Size = New System.Drawing.Size(180, 23)
        Me.DefTaxCalcCmb.TabIndex = 37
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
        Me.Button12.Location = New System.Drawing.Point(109, 128)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(112, 23)
        Me.Button12.TabIndex = 449
        Me.Button12.TabStop = False
        Me.Button12.Text = "Default Tax Calc"
        Me.Button12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button12.UseVisualStyleBackColor = False
        '
        'SerialsLedTBLBindingSource
        '
        Me.SerialsLedTBLBindingSource.DataMember = "SerialsLedTBL"
        Me.SerialsLedTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'SerialsLedTBLTableAdapter
        '
        Me.SerialsLedTBLTableAdapter.ClearBeforeFill = True
        '
        'LedGenStatusTextBox
        '
        Me.LedGenStatusTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SerialsLedTBLBindingSource, "LedGenStatus", True))
        Me.LedGenStatusTextBox.Enabled = False
        Me.LedGenStatusTextBox.Location = New System.Drawing.Point(982, 410)
        Me.LedGenStatusTextBox.Name = "LedGenStatusTextBox"
        Me.LedGenStatusTextBox.Size = New System.Drawing.Size(139, 20)
        Me.LedGenStatusTextBox.TabIndex = 1
        Me.LedGenStatusTextBox.TabStop = False
        '
        'LedPrefixTextBox
        '
        Me.LedPrefixTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SerialsLedTBLBindingSource, "LedPrefix", True))
        Me.LedPrefixTextBox.Enabled = False
        Me.LedPrefixTextBox.Location = New System.Drawing.Point(982, 436)
        Me.LedPrefixTextBox.Name = "LedPrefixTextBox"
        Me.LedPrefixTextBox.Size = New System.Drawing.Size(139, 20)
        Me.LedPrefixTextBox.TabIndex = 3
        Me.LedPrefixTextBox.TabStop = False
        '
        'LedStartingTextBox
        '
        Me.LedStartingTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SerialsLedTBLBindingSource, "LedStarting", True))
        Me.LedStartingTextBox.Enabled = False
        Me.LedStartingTextBox.Location = New System.Drawing.Point(982, 462)
        Me.LedStartingTextBox.Name = "LedStartingTextBox"
        Me.LedStartingTextBox.Size = New System.Drawing.Size(139, 20)
        Me.LedStartingTextBox.TabIndex = 1
        Me.LedStartingTextBox.TabStop = False
        '
        'AD1
        '
        Me.AD1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AD1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AD1.Location = New System.Drawing.Point(96, 251)
        Me.AD1.Name = "AD1"
        Me.AD1.Size = New System.Drawing.Size(428, 22)
        Me.AD1.TabIndex = 23
        '
        'AD2
        '
        Me.AD2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AD2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AD2.Location = New System.Drawing.Point(96, 272)
        Me.AD2.Name = "AD2"
        Me.AD2.Size = New System.Drawing.Size(428, 22)
        Me.AD2.TabIndex = 24
        '
        'AD3
        '
        Me.AD3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AD3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AD3.Location = New System.Drawing.Point(96, 293)
        Me.AD3.Name = "AD3"
        Me.AD3.Size = New System.Drawing.Size(428, 22)
        Me.AD3.TabIndex = 25
        '
        'AD4
        '
        Me.AD4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AD4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AD4.Location = New System.Drawing.Point(96, 314)
        Me.AD4.Name = "AD4"
        Me.AD4.Size = New System.Drawing.Size(428, 22)
        Me.AD4.TabIndex = 26
        '
        'LedgerHeadTblBindingSource1
        '
        Me.LedgerHeadTblBindingSource1.DataMember = "LedgerHeadTbl"
        Me.LedgerHeadTblBindingSource1.DataSource = Me.DordaFenDBDataSet
        '
        'FillByLedLedgerTypeToolStrip
        '
        Me.FillByLedLedgerTypeToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LedLedgerTypeToolStripLabel, Me.LedLedgerTypeToolStripTextBox, Me.FillByLedLedgerTypeToolStripButton})
        Me.FillByLedLedgerTypeToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillByLedLedgerTypeToolStrip.Name = "FillByLedLedgerTypeToolStrip"
        Me.FillByLedLedgerTypeToolStrip.Size = New System.Drawing.Size(1174, 25)
        Me.FillByLedLedgerTypeToolStrip.TabIndex = 453
        Me.FillByLedLedgerTypeToolStrip.Text = "FillByLedLedgerTypeToolStrip"
        Me.FillByLedLedgerTypeToolStrip.Visible = False
        '
        'LedLedgerTypeToolStripLabel
        '
        Me.LedLedgerTypeToolStripLabel.Name = "LedLedgerTypeToolStripLabel"
        Me.LedLedgerTypeToolStripLabel.Size = New System.Drawing.Size(90, 22)
        Me.LedLedgerTypeToolStripLabel.Text = "LedLedgerType:"
        '
        'LedLedgerTypeToolStripTextBox
        '
        Me.LedLedgerTypeToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LedLedgerTypeToolStripTextBox.Name = "LedLedgerTypeToolStripTextBox"
        Me.LedLedgerTypeToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'FillByLedLedgerTypeToolStripButton
        '
        Me.FillByLedLedgerTypeToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByLedLedgerTypeToolStripButton.Name = "FillByLedLedgerTypeToolStripButton"
        Me.FillByLedLedgerTypeToolStripButton.Size = New System.Drawing.Size(119, 22)
        Me.FillByLedLedgerTypeToolStripButton.Text = "FillByLedLedgerType"
        '
        'ShelfRentTXT
        '
        Me.ShelfRentTXT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ShelfRentTXT.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShelfRentTXT.Location = New System.Drawing.Point(221, 214)
        Me.ShelfRentTXT.Name = "ShelfRentTXT"
        Me.ShelfRentTXT.Size = New System.Drawing.Size(180, 22)
        Me.ShelfRentTXT.TabIndex = 40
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
        Me.Button15.Location = New System.Drawing.Point(109, 214)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(112, 22)
        Me.Button15.TabIndex = 455
        Me.Button15.TabStop = False
        Me.Button15.Text = "Shelf Rent"
        Me.Button15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button15.UseVisualStyleBackColor = False
        '
        'TabControl1
        '
        Me.TabControl1.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Location = New System.Drawing.Point(8, 206)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(541, 422)
        Me.TabControl1.TabIndex = 8
        Me.TabControl1.TabStop = False
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Button17)
        Me.TabPage1.Controls.Add(Me.PartyCategoryCmb)
        Me.TabPage1.Controls.Add(Me.CountryTxt)
        Me.TabPage1.Controls.Add(Me.Button9)
        Me.TabPage1.Controls.Add(Me.NextBtn1)
        Me.TabPage1.Controls.Add(Me.CountryCodeTXT)
        Me.TabPage1.Controls.Add(Me.Button16)
        Me.TabPage1.Controls.Add(Me.CityTXT)
        Me.TabPage1.Controls.Add(Me.Button23)
        Me.TabPage1.Controls.Add(Me.FlatTXT)
        Me.TabPage1.Controls.Add(Me.Button24)
        Me.TabPage1.Controls.Add(Me.BldgTXT)
        Me.TabPage1.Controls.Add(Me.Button21)
        Me.TabPage1.Controls.Add(Me.BlockTXT)
        Me.TabPage1.Controls.Add(Me.Button22)
        Me.TabPage1.Controls.Add(Me.StreetTXT)
        Me.TabPage1.Controls.Add(Me.Button20)
        Me.TabPage1.Controls.Add(Me.CRTxt)
        Me.TabPage1.Controls.Add(Me.Button19)
        Me.TabPage1.Controls.Add(Me.Button6)
        Me.TabPage1.Controls.Add(Me.StateCodeTxt)
        Me.TabPage1.Controls.Add(Me.Button8)
        Me.TabPage1.Controls.Add(Me.Button14)
        Me.TabPage1.Controls.Add(Me.Button27)
        Me.TabPage1.Controls.Add(Me.ComboBox2)
        Me.TabPage1.Controls.Add(Me.Button35)
        Me.TabPage1.Controls.Add(Me.AD4)
        Me.TabPage1.Controls.Add(Me.AreaCmb)
        Me.TabPage1.Controls.Add(Me.AD3)
        Me.TabPage1.Controls.Add(Me.AddBtn)
        Me.TabPage1.Controls.Add(Me.AD2)
        Me.TabPage1.Controls.Add(Me.AD1)
        Me.TabPage1.Controls.Add(Me.LedStateComboBox)
        Me.TabPage1.Controls.Add(Me.Button11)
        Me.TabPage1.Controls.Add(Me.ComboBox1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(533, 393)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Address Details"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'NextBtn1
        '
        Me.NextBtn1.BackColor = System.Drawing.Color.Teal
        Me.NextBtn1.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.NextBtn1.FlatAppearance.BorderSize = 0
        Me.NextBtn1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.NextBtn1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.NextBtn1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.NextBtn1.ForeColor = System.Drawing.Color.White
        Me.NextBtn1.Location = New System.Drawing.Point(403, 350)
        Me.NextBtn1.Name = "NextBtn1"
        Me.NextBtn1.Size = New System.Drawing.Size(122, 32)
        Me.NextBtn1.TabIndex = 27
        Me.NextBtn1.Text = "Next"
        Me.NextBtn1.UseVisualStyleBackColor = False
        '
        'CountryCodeTXT
        '
        Me.CountryCodeTXT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CountryCodeTXT.Location = New System.Drawing.Point(382, 211)
        Me.CountryCodeTXT.MaxLength = 2
        Me.CountryCodeTXT.Name = "CountryCodeTXT"
        Me.CountryCodeTXT.Size = New System.Drawing.Size(142, 20)
        Me.CountryCodeTXT.TabIndex = 22
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.Color.Teal
        Me.Button16.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Button16.FlatAppearance.BorderSize = 0
        Me.Button16.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button16.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button16.ForeColor = System.Drawing.Color.White
        Me.Button16.Location = New System.Drawing.Point(275, 211)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(108, 20)
        Me.Button16.TabIndex = 595
        Me.Button16.TabStop = False
        Me.Button16.Text = "CountryCode"
        Me.Button16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button16.UseVisualStyleBackColor = False
        '
        'CityTXT
        '
        Me.CityTXT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CityTXT.Location = New System.Drawing.Point(381, 185)
        Me.CityTXT.MaxLength = 40
        Me.CityTXT.Name = "CityTXT"
        Me.CityTXT.Size = New System.Drawing.Size(143, 20)
        Me.CityTXT.TabIndex = 20
        '
        'Button23
        '
        Me.Button23.BackColor = System.Drawing.Color.Teal
        Me.Button23.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Button23.FlatAppearance.BorderSize = 0
        Me.Button23.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button23.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button23.ForeColor = System.Drawing.Color.White
        Me.Button23.Location = New System.Drawing.Point(275, 185)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(107, 20)
        Me.Button23.TabIndex = 593
        Me.Button23.TabStop = False
        Me.Button23.Text = "City"
        Me.Button23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button23.UseVisualStyleBackColor = False
        '
        'FlatTXT
        '
        Me.FlatTXT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FlatTXT.Location = New System.Drawing.Point(114, 187)
        Me.FlatTXT.MaxLength = 10
        Me.FlatTXT.Name = "FlatTXT"
        Me.FlatTXT.Size = New System.Drawing.Size(142, 20)
        Me.FlatTXT.TabIndex = 19
        '
        'Button24
        '
        Me.Button24.BackColor = System.Drawing.Color.Teal
        Me.Button24.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Button24.FlatAppearance.BorderSize = 0
        Me.Button24.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button24.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button24.ForeColor = System.Drawing.Color.White
        Me.Button24.Location = New System.Drawing.Point(7, 187)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(108, 20)
        Me.Button24.TabIndex = 591
        Me.Button24.TabStop = False
        Me.Button24.Text = "Flat / Unit"
        Me.Button24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button24.UseVisualStyleBackColor = False
        '
        'BldgTXT
        '
        Me.BldgTXT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BldgTXT.Location = New System.Drawing.Point(382, 159)
        Me.BldgTXT.MaxLength = 40
        Me.BldgTXT.Name = "BldgTXT"
        Me.BldgTXT.Size = New System.Drawing.Size(143, 20)
        Me.BldgTXT.TabIndex = 18
        '
        'Button21
        '
        Me.Button21.BackColor = System.Drawing.Color.Teal
        Me.Button21.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Button21.FlatAppearance.BorderSize = 0
        Me.Button21.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button21.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button21.ForeColor = System.Drawing.Color.White
        Me.Button21.Location = New System.Drawing.Point(275, 159)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(108, 20)
        Me.Button21.TabIndex = 589
        Me.Button21.TabStop = False
        Me.Button21.Text = "Building"
        Me.Button21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button21.UseVisualStyleBackColor = False
        '
        'BlockTXT
        '
        Me.BlockTXT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BlockTXT.Location = New System.Drawing.Point(114, 161)
        Me.BlockTXT.MaxLength = 10
        Me.BlockTXT.Name = "BlockTXT"
        Me.BlockTXT.Size = New System.Drawing.Size(142, 20)
        Me.BlockTXT.TabIndex = 17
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
        Me.Button22.Location = New System.Drawing.Point(7, 161)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(108, 20)
        Me.Button22.TabIndex = 587
        Me.Button22.TabStop = False
        Me.Button22.Text = "Block"
        Me.Button22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button22.UseVisualStyleBackColor = False
        '
        'StreetTXT
        '
        Me.StreetTXT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StreetTXT.Location = New System.Drawing.Point(382, 133)
        Me.StreetTXT.MaxLength = 60
        Me.StreetTXT.Name = "StreetTXT"
        Me.StreetTXT.Size = New System.Drawing.Size(143, 20)
        Me.StreetTXT.TabIndex = 16
        '
        'Button20
        '
        Me.Button20.BackColor = System.Drawing.Color.Teal
        Me.Button20.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Button20.FlatAppearance.BorderSize = 0
        Me.Button20.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button20.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button20.ForeColor = System.Drawing.Color.White
        Me.Button20.Location = New System.Drawing.Point(275, 133)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(108, 20)
        Me.Button20.TabIndex = 585
        Me.Button20.TabStop = False
        Me.Button20.Text = "Street"
        Me.Button20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button20.UseVisualStyleBackColor = False
        '
        'CRTxt
        '
        Me.CRTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CRTxt.Location = New System.Drawing.Point(114, 135)
        Me.CRTxt.MaxLength = 100
        Me.CRTxt.Name = "CRTxt"
        Me.CRTxt.Size = New System.Drawing.Size(142, 20)
        Me.CRTxt.TabIndex = 15
        '
        'Button19
        '
        Me.Button19.BackColor = System.Drawing.Color.Teal
        Me.Button19.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Button19.FlatAppearance.BorderSize = 0
        Me.Button19.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button19.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button19.ForeColor = System.Drawing.Color.White
        Me.Button19.Location = New System.Drawing.Point(7, 135)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(108, 20)
        Me.Button19.TabIndex = 583
        Me.Button19.TabStop = False
        Me.Button19.Text = "CR No."
        Me.Button19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button19.UseVisualStyleBackColor = False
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
        Me.Button6.Location = New System.Drawing.Point(7, 11)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(89, 21)
        Me.Button6.TabIndex = 428
        Me.Button6.TabStop = False
        Me.Button6.Text = "State"
        Me.Button6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button6.UseVisualStyleBackColor = False
        '
        'StateCodeTxt
        '
        Me.StateCodeTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StateCodeTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StateCodeTxt.Location = New System.Drawing.Point(346, 11)
        Me.StateCodeTxt.Name = "StateCodeTxt"
        Me.StateCodeTxt.Size = New System.Drawing.Size(179, 22)
        Me.StateCodeTxt.TabIndex = 10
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
        Me.Button8.Location = New System.Drawing.Point(257, 11)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(89, 22)
        Me.Button8.TabIndex = 429
        Me.Button8.TabStop = False
        Me.Button8.Text = "Contact Person"
        Me.Button8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button8.UseVisualStyleBackColor = False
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
        Me.Button14.Location = New System.Drawing.Point(257, 39)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(89, 23)
        Me.Button14.TabIndex = 452
        Me.Button14.TabStop = False
        Me.Button14.Text = "Employee"
        Me.Button14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button14.UseVisualStyleBackColor = False
        '
        'ComboBox2
        '
        Me.ComboBox2.DataSource = Me.LedgerHeadTblBindingSource1
        Me.ComboBox2.DisplayMember = "LedName"
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(346, 39)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(179, 23)
        Me.ComboBox2.TabIndex = 12
        '
        'Button35
        '
        Me.Button35.BackColor = System.Drawing.Color.Teal
        Me.Button35.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Button35.FlatAppearance.BorderSize = 0
        Me.Button35.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button35.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button35.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button35.ForeColor = System.Drawing.Color.White
        Me.Button35.Location = New System.Drawing.Point(7, 39)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(89, 23)
        Me.Button35.TabIndex = 436
        Me.Button35.TabStop = False
        Me.Button35.Text = "Area"
        Me.Button35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button35.UseVisualStyleBackColor = False
        '
        'AreaCmb
        '
        Me.AreaCmb.DataSource = Me.AreaPartyTBLBindingSource
        Me.AreaCmb.DisplayMember = "PartyAreaName"
        Me.AreaCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.AreaCmb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AreaCmb.FormattingEnabled = True
        Me.AreaCmb.Location = New System.Drawing.Point(96, 39)
        Me.AreaCmb.Name = "AreaCmb"
        Me.AreaCmb.Size = New System.Drawing.Size(118, 23)
        Me.AreaCmb.TabIndex = 11
        '
        'AddBtn
        '
        Me.AddBtn.BackColor = System.Drawing.Color.Teal
        Me.AddBtn.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.AddBtn.FlatAppearance.BorderSize = 0
        Me.AddBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.AddBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.AddBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AddBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.AddBtn.ForeColor = System.Drawing.Color.White
        Me.AddBtn.Location = New System.Drawing.Point(213, 39)
        Me.AddBtn.Name = "AddBtn"
        Me.AddBtn.Size = New System.Drawing.Size(38, 23)
        Me.AddBtn.TabIndex = 440
        Me.AddBtn.TabStop = False
        Me.AddBtn.Text = "New"
        Me.AddBtn.UseVisualStyleBackColor = False
        '
        'LedStateComboBox
        '
        Me.LedStateComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.LedStateComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.LedStateComboBox.DataSource = Me.StateListTBLBindingSource
        Me.LedStateComboBox.DisplayMember = "StState"
        Me.LedStateComboBox.FormattingEnabled = True
        Me.LedStateComboBox.Location = New System.Drawing.Point(96, 11)
        Me.LedStateComboBox.Name = "LedStateComboBox"
        Me.LedStateComboBox.Size = New System.Drawing.Size(155, 21)
        Me.LedStateComboBox.TabIndex = 9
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
        Me.Button11.Location = New System.Drawing.Point(7, 69)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(89, 23)
        Me.Button11.TabIndex = 441
        Me.Button11.TabStop = False
        Me.Button11.Text = "Tax Category"
        Me.Button11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button11.UseVisualStyleBackColor = False
        '
        'ComboBox1
        '
        Me.ComboBox1.DataSource = Me.TaxCategoryHeadBindingSource
        Me.ComboBox1.DisplayMember = "TAXCatShorName"
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(96, 69)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(429, 23)
        Me.ComboBox1.TabIndex = 13
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.CreditLimitApplicableChk)
        Me.TabPage2.Controls.Add(Label1)
        Me.TabPage2.Controls.Add(Me.PreviousBtn1)
        Me.TabPage2.Controls.Add(Me.NextBtn2)
        Me.TabPage2.Controls.Add(Me.Button10)
        Me.TabPage2.Controls.Add(Me.CreditLimitAmtTxt)
        Me.TabPage2.Controls.Add(Me.Button25)
        Me.TabPage2.Controls.Add(Me.CreditLimitAmtAction)
        Me.TabPage2.Controls.Add(Me.CreditLimitDaysTxt)
        Me.TabPage2.Controls.Add(Me.CriditDaysAction)
        Me.TabPage2.Controls.Add(Me.DescriptionTxt)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(533, 393)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Credit Limit"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'CreditLimitApplicableChk
        '
        Me.CreditLimitApplicableChk.AutoSize = True
        Me.CreditLimitApplicableChk.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CreditLimitApplicableChk.Location = New System.Drawing.Point(9, 45)
        Me.CreditLimitApplicableChk.Name = "CreditLimitApplicableChk"
        Me.CreditLimitApplicableChk.Size = New System.Drawing.Size(144, 19)
        Me.CreditLimitApplicableChk.TabIndex = 28
        Me.CreditLimitApplicableChk.Text = "Credit limit applicable"
        Me.CreditLimitApplicableChk.UseVisualStyleBackColor = True
        '
        'PreviousBtn1
        '
        Me.PreviousBtn1.BackColor = System.Drawing.Color.Teal
        Me.PreviousBtn1.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.PreviousBtn1.FlatAppearance.BorderSize = 0
        Me.PreviousBtn1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.PreviousBtn1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.PreviousBtn1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PreviousBtn1.ForeColor = System.Drawing.Color.White
        Me.PreviousBtn1.Location = New System.Drawing.Point(7, 349)
        Me.PreviousBtn1.Name = "PreviousBtn1"
        Me.PreviousBtn1.Size = New System.Drawing.Size(122, 32)
        Me.PreviousBtn1.TabIndex = 34
        Me.PreviousBtn1.Text = "Previous"
        Me.PreviousBtn1.UseVisualStyleBackColor = False
        '
        'NextBtn2
        '
        Me.NextBtn2.BackColor = System.Drawing.Color.Teal
        Me.NextBtn2.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.NextBtn2.FlatAppearance.BorderSize = 0
        Me.NextBtn2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.NextBtn2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.NextBtn2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.NextBtn2.ForeColor = System.Drawing.Color.White
        Me.NextBtn2.Location = New System.Drawing.Point(405, 349)
        Me.NextBtn2.Name = "NextBtn2"
        Me.NextBtn2.Size = New System.Drawing.Size(122, 32)
        Me.NextBtn2.TabIndex = 35
        Me.NextBtn2.Text = "Next"
        Me.NextBtn2.UseVisualStyleBackColor = False
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.PreviousBtn2)
        Me.TabPage3.Controls.Add(Me.Button36)
        Me.TabPage3.Controls.Add(Me.ShelfRentTXT)
        Me.TabPage3.Controls.Add(Me.Button38)
        Me.TabPage3.Controls.Add(Me.Button15)
        Me.TabPage3.Controls.Add(Me.Button37)
        Me.TabPage3.Controls.Add(Me.PriceListCmb)
        Me.TabPage3.Controls.Add(Me.MOPCmb)
        Me.TabPage3.Controls.Add(Me.DiscPerTxt)
        Me.TabPage3.Controls.Add(Me.Button12)
        Me.TabPage3.Controls.Add(Me.DefTaxCalcCmb)
        Me.TabPage3.Controls.Add(Me.saveclose)
        Me.TabPage3.Location = New System.Drawing.Point(4, 25)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(533, 393)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Defaults"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'PreviousBtn2
        '
        Me.PreviousBtn2.BackColor = System.Drawing.Color.Teal
        Me.PreviousBtn2.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.PreviousBtn2.FlatAppearance.BorderSize = 0
        Me.PreviousBtn2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.PreviousBtn2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.PreviousBtn2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PreviousBtn2.ForeColor = System.Drawing.Color.White
        Me.PreviousBtn2.Location = New System.Drawing.Point(7, 349)
        Me.PreviousBtn2.Name = "PreviousBtn2"
        Me.PreviousBtn2.Size = New System.Drawing.Size(122, 32)
        Me.PreviousBtn2.TabIndex = 41
        Me.PreviousBtn2.Text = "Previous"
        Me.PreviousBtn2.UseVisualStyleBackColor = False
        '
        'CountryTxt
        '
        Me.CountryTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CountryTxt.Location = New System.Drawing.Point(114, 213)
        Me.CountryTxt.MaxLength = 100
        Me.CountryTxt.Name = "CountryTxt"
        Me.CountryTxt.Size = New System.Drawing.Size(142, 20)
        Me.CountryTxt.TabIndex = 21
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
        Me.Button9.Location = New System.Drawing.Point(7, 213)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(108, 20)
        Me.Button9.TabIndex = 597
        Me.Button9.TabStop = False
        Me.Button9.Text = "Country"
        Me.Button9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button9.UseVisualStyleBackColor = False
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
        Me.Button17.Location = New System.Drawing.Point(7, 98)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(89, 23)
        Me.Button17.TabIndex = 599
        Me.Button17.TabStop = False
        Me.Button17.Text = "Party Category"
        Me.Button17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button17.UseVisualStyleBackColor = False
        '
        'PartyCategoryCmb
        '
        Me.PartyCategoryCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PartyCategoryCmb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PartyCategoryCmb.FormattingEnabled = True
        Me.PartyCategoryCmb.Items.AddRange(New Object() {"Consumer", "Business", "Government"})
        Me.PartyCategoryCmb.Location = New System.Drawing.Point(96, 98)
        Me.PartyCategoryCmb.Name = "PartyCategoryCmb"
        Me.PartyCategoryCmb.Size = New System.Drawing.Size(429, 23)
        Me.PartyCategoryCmb.TabIndex = 14
        '
        'NewPartyHead
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(559, 640)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.AddressTxt)
        Me.Controls.Add(LedStartingLabel)
        Me.Controls.Add(Me.LedStartingTextBox)
        Me.Controls.Add(LedPrefixLabel)
        Me.Controls.Add(Me.LedPrefixTextBox)
        Me.Controls.Add(LedGenStatusLabel)
        Me.Controls.Add(Me.LedGenStatusTextBox)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Fixlinetxt)
        Me.Controls.Add(Me.LedgerHeadTblDataGridView)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.MoveLbl)
        Me.Controls.Add(Me.pernewtxt)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.DisplayNameTxt)
        Me.Controls.Add(Me.Button34)
        Me.Controls.Add(Me.EmailTxt)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.MobNoTxt)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.TaxRegNo)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.LedIdTxt)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.LedNameTxt)
        Me.Controls.Add(Me.SaveBtn2)
        Me.Controls.Add(Me.FillByLedLedgerTypeToolStrip)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "NewPartyHead"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "NewPartyHead"
        CType(Me.StateListTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TaxCategoryHeadBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AreaPartyTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerHeadTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerHeadTblDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SerialsLedTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerHeadTblBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FillByLedLedgerTypeToolStrip.ResumeLayout(False)
        Me.FillByLedLedgerTypeToolStrip.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
End Namespace
