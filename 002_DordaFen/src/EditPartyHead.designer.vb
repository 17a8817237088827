Namespace Global.DordaFen
Partial Class EditPartyHead
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Label2 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EditPartyHead))
        Me.Button4 = New System.Windows.Forms.Button()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.DisplayNameTxt = New System.Windows.Forms.TextBox()
        Me.LedStateComboBox = New System.Windows.Forms.ComboBox()
        Me.StateListTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DordaFenDBDataSet = New DordaFen.DordaFenDBDataSet()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.TaxCategoryHeadBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Button11 = New System.Windows.Forms.Button()
        Me.AddBtn = New System.Windows.Forms.Button()
        Me.DiscPerTxt = New System.Windows.Forms.TextBox()
        Me.MOPCmb = New System.Windows.Forms.ComboBox()
        Me.PriceListCmb = New System.Windows.Forms.ComboBox()
        Me.Button36 = New System.Windows.Forms.Button()
        Me.Button37 = New System.Windows.Forms.Button()
        Me.Button38 = New System.Windows.Forms.Button()
        Me.AreaCmb = New System.Windows.Forms.ComboBox()
        Me.AreaPartyTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Button35 = New System.Windows.Forms.Button()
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
        Me.Button8 = New System.Windows.Forms.Button()
        Me.StateCodeTxt = New System.Windows.Forms.TextBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.TaxRegNo = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.LedIdTxt = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.LedNameTxt = New System.Windows.Forms.TextBox()
        Me.CreditLimitAmtTxt = New System.Windows.Forms.TextBox()
        Me.AreaPartyTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.AreaPartyTBLTableAdapter()
        Me.saveclose = New System.Windows.Forms.Button()
        Me.StateListTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.StateListTBLTableAdapter()
        Me.TaxCategoryHeadTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.TaxCategoryHeadTableAdapter()
        Me.pernewtxt = New System.Windows.Forms.TextBox()
        Me.permissiontimer = New System.Windows.Forms.Timer(Me.components)
        Me.MoveLbl = New System.Windows.Forms.Label()
        Me.TableAdapterManager = New DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager()
        Me.PartyNameTxtMain = New System.Windows.Forms.TextBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.DefTaxCalcCmb = New System.Windows.Forms.ComboBox()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Fixlinetxt = New System.Windows.Forms.TextBox()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.LedgerHeadTblBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.ShelfRentTXT = New System.Windows.Forms.TextBox()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.NextBtn1 = New System.Windows.Forms.Button()
        Me.CountryCodeTXT = New System.Windows.Forms.TextBox()
        Me.CityTXT = New System.Windows.Forms.TextBox()
        Me.FlatTXT = New System.Windows.Forms.TextBox()
        Me.BldgTXT = New System.Windows.Forms.TextBox()
        Me.BlockTXT = New System.Windows.Forms.TextBox()
        Me.StreetTXT = New System.Windows.Forms.TextBox()
        Me.CRTxt = New System.Windows.Forms.TextBox()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Button23 = New System.Windows.Forms.Button()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.CreditLimitApplicableChk = New System.Windows.Forms.CheckBox()
        Me.PreviousBtn1 = New System.Windows.Forms.Button()
        Me.NextBtn2 = New System.Windows.Forms.Button()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.PreviousBtn2 = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.PartyCategoryCmb = New System.Windows.Forms.ComboBox()
        Me.CountryTxt = New System.Windows.Forms.TextBox()
        Me.Button9 = New System.Windows.Forms.Button()
        Label2 = New System.Windows.Forms.Label()
        CType(Me.StateListTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TaxCategoryHeadBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AreaPartyTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerHeadTblBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(7, 114)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(DatabaseTimeout, 13)
        Label2.TabIndex = 601
        Label2.Text = "Description"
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
        Me.Button4.Location = New System.Drawing.Point(476, 0)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(86, 33)
        Me.Button4.TabIndex = 41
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
        Me.ShapeContainer1.Size = New System.Drawing.Size(560, 639)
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
        Me.Button13.Location = New System.Drawing.Point(27, 100)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(89, 22)
        Me.Button13.TabIndex = 442
        Me.Button13.Text = "Name On Print"
        Me.Button13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button13.UseVisualStyleBackColor = False
        '
        'DisplayNameTxt
        '
        Me.DisplayNameTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DisplayNameTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DisplayNameTxt.Location = New System.Drawing.Point(116, 100)
        Me.DisplayNameTxt.Name = "DisplayNameTxt"
        Me.DisplayNameTxt.Size = New System.Drawing.Size(425, 22)
        Me.DisplayNameTxt.TabIndex = 2
        '
        'LedStateComboBox
        '
        Me.LedStateComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.LedStateComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.LedStateComboBox.DataSource = Me.StateListTBLBindingSource
        Me.LedStateComboBox.DisplayMember = "StState"
        Me.LedStateComboBox.FormattingEnabled = True
        Me.LedStateComboBox.Location = New System.Drawing.Point(96, 15)
        Me.LedStateComboBox.Name = "LedStateComboBox"
        Me.LedStateComboBox.Size = New System.Drawing.Size(155, 21)
        Me.LedStateComboBox.TabIndex = 7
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
        'ComboBox1
        '
        Me.ComboBox1.DataSource = Me.TaxCategoryHeadBindingSource
        Me.ComboBox1.DisplayMember = "TAXCatShorName"
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(96, 73)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(428, 23)
        Me.ComboBox1.TabIndex = 10
        '
        'TaxCategoryHeadBindingSource
        '
        Me.TaxCategoryHeadBindingSource.DataMember = "TaxCategoryHead"
        Me.TaxCategoryHeadBindingSource.DataSource = Me.DordaFenDBDataSet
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
        Me.Button11.Location = New System.Drawing.Point(7, 73)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(89, 23)
        Me.Button11.TabIndex = 441
        Me.Button11.Text = "Tax Category"
        Me.Button11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button11.UseVisualStyleBackColor = False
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
        Me.AddBtn.Location = New System.Drawing.Point(210, 43)
        Me.AddBtn.Name = "AddBtn"
        Me.AddBtn.Size = New System.Drawing.Size(41, 23)
        Me.AddBtn.TabIndex = 440
        Me.AddBtn.Text = "New"
        Me.AddBtn.UseVisualStyleBackColor = False
        '
        'DiscPerTxt
        '
        Me.DiscPerTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DiscPerTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DiscPerTxt.Location = New System.Drawing.Point(237, 99)
        Me.DiscPerTxt.Name = "DiscPerTxt"
        Me.DiscPerTxt.Size = New System.Drawing.Size(172, 22)
        Me.DiscPerTxt.TabIndex = 17
        '
        'MOPCmb
        '
        Me.MOPCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MOPCmb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MOPCmb.FormattingEnabled = True
        Me.MOPCmb.Items.AddRange(New Object() {"Cash", "Bank", "Credit", "Mixed", "None"})
        Me.MOPCmb.Location = New System.Drawing.Point(237, 182)
        Me.MOPCmb.Name = "MOPCmb"
        Me.MOPCmb.Size = New System.Drawing.Size(172, 23)
        Me.MOPCmb.TabIndex = 20
        '
        'PriceListCmb
        '
        Me.PriceListCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PriceListCmb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PriceListCmb.FormattingEnabled = True
        Me.PriceListCmb.Items.AddRange(New Object() {"Cost Price", "Retail Price", "WholeSale Price", "Maximum Retail Price", "PriceList01", "PriceList02", "PriceList03", "PriceList04", "PriceList05"})
        Me.PriceListCmb.Location = New System.Drawing.Point(237, 154)
        Me.PriceListCmb.Name = "PriceListCmb"
        Me.PriceListCmb.Size = New System.Drawing.Size(172, 23)
        Me.PriceListCmb.TabIndex = 19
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
        Me.Button36.Location = New System.Drawing.Point(125, 99)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(112, 22)
        Me.Button36.TabIndex = 439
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
        Me.Button37.Location = New System.Drawing.Point(125, 182)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(112, 23)
        Me.Button37.TabIndex = 438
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
        Me.Button38.Location = New System.Drawing.Point(125, 154)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(112, 23)
        Me.Button38.TabIndex = 437
        Me.Button38.Text = "Default Price List"
        Me.Button38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button38.UseVisualStyleBackColor = False
        '
        'AreaCmb
        '
        Me.AreaCmb.DataSource = Me.AreaPartyTBLBindingSource
        Me.AreaCmb.DisplayMember = "PartyAreaName"
        Me.AreaCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.AreaCmb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AreaCmb.FormattingEnabled = True
        Me.AreaCmb.Location = New System.Drawing.Point(96, 43)
        Me.AreaCmb.Name = "AreaCmb"
        Me.AreaCmb.Size = New System.Drawing.Size(115, 23)
        Me.AreaCmb.TabIndex = 9
        '
        'AreaPartyTBLBindingSource
        '
        Me.AreaPartyTBLBindingSource.DataMember = "AreaPartyTBL"
        Me.AreaPartyTBLBindingSource.DataSource = Me.DordaFenDBDataSet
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
        Me.Button35.Location = New System.Drawing.Point(7, 43)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(89, 23)
        Me.Button35.TabIndex = 436
        Me.Button35.Text = "Area"
        Me.Button35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button35.UseVisualStyleBackColor = False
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
        Me.Button34.Location = New System.Drawing.Point(27, 156)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(89, 22)
        Me.Button34.TabIndex = 435
        Me.Button34.Text = "Email"
        Me.Button34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button34.UseVisualStyleBackColor = False
        '
        'EmailTxt
        '
        Me.EmailTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EmailTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmailTxt.Location = New System.Drawing.Point(116, 156)
        Me.EmailTxt.Name = "EmailTxt"
        Me.EmailTxt.Size = New System.Drawing.Size(155, 22)
        Me.EmailTxt.TabIndex = 5
        '
        'CriditDaysAction
        '
        Me.CriditDaysAction.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CriditDaysAction.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CriditDaysAction.FormattingEnabled = True
        Me.CriditDaysAction.Items.AddRange(New Object() {"ALLOW", "BLOCK", "WARN"})
        Me.CriditDaysAction.Location = New System.Drawing.Point(271, 64)
        Me.CriditDaysAction.Name = "CriditDaysAction"
        Me.CriditDaysAction.Size = New System.Drawing.Size(99, 23)
        Me.CriditDaysAction.TabIndex = 16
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
        Me.Button10.Location = New System.Drawing.Point(271, 22)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(99, 22)
        Me.Button10.TabIndex = 434
        Me.Button10.Text = "Credit Limit Days"
        Me.Button10.UseVisualStyleBackColor = False
        '
        'CreditLimitDaysTxt
        '
        Me.CreditLimitDaysTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CreditLimitDaysTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CreditLimitDaysTxt.Location = New System.Drawing.Point(271, 43)
        Me.CreditLimitDaysTxt.Name = "CreditLimitDaysTxt"
        Me.CreditLimitDaysTxt.Size = New System.Drawing.Size(99, 22)
        Me.CreditLimitDaysTxt.TabIndex = 15
        Me.CreditLimitDaysTxt.Text = "0"
        Me.CreditLimitDaysTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CreditLimitAmtAction
        '
        Me.CreditLimitAmtAction.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CreditLimitAmtAction.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CreditLimitAmtAction.FormattingEnabled = True
        Me.CreditLimitAmtAction.Items.AddRange(New Object() {"ALLOW", "BLOCK", "WARN"})
        Me.CreditLimitAmtAction.Location = New System.Drawing.Point(376, 64)
        Me.CreditLimitAmtAction.Name = "CreditLimitAmtAction"
        Me.CreditLimitAmtAction.Size = New System.Drawing.Size(99, 23)
        Me.CreditLimitAmtAction.TabIndex = 14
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
        Me.Button25.Location = New System.Drawing.Point(376, 22)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(99, 22)
        Me.Button25.TabIndex = 433
        Me.Button25.Text = "Credit Limit Amt"
        Me.Button25.UseVisualStyleBackColor = False
        '
        'DescriptionTxt
        '
        Me.DescriptionTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DescriptionTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescriptionTxt.Location = New System.Drawing.Point(10, 130)
        Me.DescriptionTxt.Multiline = True
        Me.DescriptionTxt.Name = "DescriptionTxt"
        Me.DescriptionTxt.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.DescriptionTxt.Size = New System.Drawing.Size(505, 213)
        Me.DescriptionTxt.TabIndex = 12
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
        Me.Button27.Location = New System.Drawing.Point(7, 270)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(89, 67)
        Me.Button27.TabIndex = 431
        Me.Button27.Text = "Address"
        Me.Button27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button27.UseVisualStyleBackColor = False
        '
        'AddressTxt
        '
        Me.AddressTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AddressTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddressTxt.Location = New System.Drawing.Point(96, 270)
        Me.AddressTxt.Multiline = True
        Me.AddressTxt.Name = "AddressTxt"
        Me.AddressTxt.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.AddressTxt.Size = New System.Drawing.Size(428, 67)
        Me.AddressTxt.TabIndex = 11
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
        Me.Button7.Location = New System.Drawing.Point(27, 128)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(89, 22)
        Me.Button7.TabIndex = 430
        Me.Button7.Text = "Mobile Number"
        Me.Button7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button7.UseVisualStyleBackColor = False
        '
        'MobNoTxt
        '
        Me.MobNoTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MobNoTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MobNoTxt.Location = New System.Drawing.Point(116, 128)
        Me.MobNoTxt.Name = "MobNoTxt"
        Me.MobNoTxt.Size = New System.Drawing.Size(155, 22)
        Me.MobNoTxt.TabIndex = 3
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
        Me.Button8.Location = New System.Drawing.Point(257, 15)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(89, 22)
        Me.Button8.TabIndex = 429
        Me.Button8.Text = "Contact Person"
        Me.Button8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button8.UseVisualStyleBackColor = False
        '
        'StateCodeTxt
        '
        Me.StateCodeTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StateCodeTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StateCodeTxt.Location = New System.Drawing.Point(346, 15)
        Me.StateCodeTxt.Name = "StateCodeTxt"
        Me.StateCodeTxt.Size = New System.Drawing.Size(178, 22)
        Me.StateCodeTxt.TabIndex = 8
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
        Me.Button6.Location = New System.Drawing.Point(7, 15)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(89, 21)
        Me.Button6.TabIndex = 428
        Me.Button6.Text = "State"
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
        Me.Button3.Location = New System.Drawing.Point(277, 156)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(89, 22)
        Me.Button3.TabIndex = 427
        Me.Button3.Text = "Tax Reg No"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.UseVisualStyleBackColor = False
        '
        'TaxRegNo
        '
        Me.TaxRegNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TaxRegNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaxRegNo.Location = New System.Drawing.Point(366, 156)
        Me.TaxRegNo.Name = "TaxRegNo"
        Me.TaxRegNo.Size = New System.Drawing.Size(175, 22)
        Me.TaxRegNo.TabIndex = 6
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
        Me.Button2.Location = New System.Drawing.Point(27, 72)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(89, 22)
        Me.Button2.TabIndex = 426
        Me.Button2.Text = "ID"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.UseVisualStyleBackColor = False
        '
        'LedIdTxt
        '
        Me.LedIdTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LedIdTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LedIdTxt.Location = New System.Drawing.Point(116, 72)
        Me.LedIdTxt.Name = "LedIdTxt"
        Me.LedIdTxt.Size = New System.Drawing.Size(425, 22)
        Me.LedIdTxt.TabIndex = 1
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
        Me.Button1.Location = New System.Drawing.Point(27, 44)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(89, 22)
        Me.Button1.TabIndex = 425
        Me.Button1.Text = "Name"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.UseVisualStyleBackColor = False
        '
        'LedNameTxt
        '
        Me.LedNameTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LedNameTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LedNameTxt.Location = New System.Drawing.Point(116, 44)
        Me.LedNameTxt.Name = "LedNameTxt"
        Me.LedNameTxt.Size = New System.Drawing.Size(425, 22)
        Me.LedNameTxt.TabIndex = 0
        '
        'CreditLimitAmtTxt
        '
        Me.CreditLimitAmtTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CreditLimitAmtTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CreditLimitAmtTxt.Location = New System.Drawing.Point(376, 43)
        Me.CreditLimitAmtTxt.Name = "CreditLimitAmtTxt"
        Me.CreditLimitAmtTxt.Size = New System.Drawing.Size(99, 22)
        Me.CreditLimitAmtTxt.TabIndex = 13
        Me.CreditLimitAmtTxt.Text = "0"
        Me.CreditLimitAmtTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        Me.saveclose.Location = New System.Drawing.Point(314, 362)
        Me.saveclose.Name = "saveclose"
        Me.saveclose.Size = New System.Drawing.Size(203, 32)
        Me.saveclose.TabIndex = 21
        Me.saveclose.Text = "Update"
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
        Me.pernewtxt.Location = New System.Drawing.Point(874, 432)
        Me.pernewtxt.Name = "pernewtxt"
        Me.pernewtxt.Size = New System.Drawing.Size(114, 22)
        Me.pernewtxt.TabIndex = 443
        '
        'permissiontimer
        '
        Me.permissiontimer.Enabled = True
        Me.permissiontimer.Interval = 500
        '
        'MoveLbl
        '
        Me.MoveLbl.BackColor = System.Drawing.Color.Teal
        Me.MoveLbl.Dock = System.Windows.Forms.DockStyle.Top
        Me.MoveLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MoveLbl.ForeColor = System.Drawing.Color.White
        Me.MoveLbl.Location = New System.Drawing.Point(0, 0)
        Me.MoveLbl.Name = "MoveLbl"
        Me.MoveLbl.Size = New System.Drawing.Size(560, 33)
        Me.MoveLbl.TabIndex = 444
        Me.MoveLbl.Text = "  Party"
        Me.MoveLbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        'PartyNameTxtMain
        '
        Me.PartyNameTxtMain.Enabled = False
        Me.PartyNameTxtMain.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PartyNameTxtMain.Location = New System.Drawing.Point(864, 110)
        Me.PartyNameTxtMain.Name = "PartyNameTxtMain"
        Me.PartyNameTxtMain.Size = New System.Drawing.Size(236, 22)
        Me.PartyNameTxtMain.TabIndex = 446
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 500
        '
        'DefTaxCalcCmb
        '
        Me.DefTaxCalcCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DefTaxCalcCmb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DefTaxCalcCmb.FormattingEnabled = True
        Me.DefTaxCalcCmb.Items.AddRange(New Object() {"Rate Included Tax", "Rate Excluded Tax", "Without Tax"})
        Me.DefTaxCalcCmb.Location = New System.Drawing.Point(237, 126)
        Me.DefTaxCalcCmb.Name = "DefTaxCalcCmb"
        Me.DefTaxCalcCmb.Size = New System.Drawing.Size(172, 23)
        Me.DefTaxCalcCmb.TabIndex = 18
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
        Me.Button12.Location = New System.Drawing.Point(125, 126)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(112, 23)
        Me.Button12.TabIndex = 453
        Me.Button12.Text = "Default Tax Calc"
        Me.Button12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button12.UseVisualStyleBackColor = False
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
        Me.Button5.Location = New System.Drawing.Point(277, 128)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(89, 22)
        Me.Button5.TabIndex = 451
        Me.Button5.Text = "Fixed Phone"
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Fixlinetxt
        '
        Me.Fixlinetxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Fixlinetxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fixlinetxt.Location = New System.Drawing.Point(366, 128)
        Me.Fixlinetxt.Name = "Fixlinetxt"
        Me.Fixlinetxt.Size = New System.Drawing.Size(175, 22)
        Me.Fixlinetxt.TabIndex = 4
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
        Me.Button14.Location = New System.Drawing.Point(257, 43)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(89, 23)
        Me.Button14.TabIndex = 456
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
        Me.ComboBox2.Location = New System.Drawing.Point(346, 43)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(178, 23)
        Me.ComboBox2.TabIndex = 455
        '
        'LedgerHeadTblBindingSource1
        '
        Me.LedgerHeadTblBindingSource1.DataMember = "LedgerHeadTbl"
        Me.LedgerHeadTblBindingSource1.DataSource = Me.DordaFenDBDataSet
        '
        'ShelfRentTXT
        '
        Me.ShelfRentTXT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ShelfRentTXT.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShelfRentTXT.Location = New System.Drawing.Point(237, 211)
        Me.ShelfRentTXT.Name = "ShelfRentTXT"
        Me.ShelfRentTXT.Size = New System.Drawing.Size(172, 22)
        Me.ShelfRentTXT.TabIndex = 457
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
        Me.Button15.Location = New System.Drawing.Point(125, 211)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(112, 22)
        Me.Button15.TabIndex = 458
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
        Me.TabControl1.Location = New System.Drawing.Point(13, 192)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(541, 439)
        Me.TabControl1.TabIndex = 459
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.CountryTxt)
        Me.TabPage1.Controls.Add(Me.Button9)
        Me.TabPage1.Controls.Add(Me.Button17)
        Me.TabPage1.Controls.Add(Me.PartyCategoryCmb)
        Me.TabPage1.Controls.Add(Me.NextBtn1)
        Me.TabPage1.Controls.Add(Me.CountryCodeTXT)
        Me.TabPage1.Controls.Add(Me.CityTXT)
        Me.TabPage1.Controls.Add(Me.Button14)
        Me.TabPage1.Controls.Add(Me.FlatTXT)
        Me.TabPage1.Controls.Add(Me.ComboBox2)
        Me.TabPage1.Controls.Add(Me.BldgTXT)
        Me.TabPage1.Controls.Add(Me.BlockTXT)
        Me.TabPage1.Controls.Add(Me.StreetTXT)
        Me.TabPage1.Controls.Add(Me.CRTxt)
        Me.TabPage1.Controls.Add(Me.Button16)
        Me.TabPage1.Controls.Add(Me.Button23)
        Me.TabPage1.Controls.Add(Me.Button24)
        Me.TabPage1.Controls.Add(Me.Button21)
        Me.TabPage1.Controls.Add(Me.Button22)
        Me.TabPage1.Controls.Add(Me.Button20)
        Me.TabPage1.Controls.Add(Me.Button19)
        Me.TabPage1.Controls.Add(Me.Button6)
        Me.TabPage1.Controls.Add(Me.StateCodeTxt)
        Me.TabPage1.Controls.Add(Me.LedStateComboBox)
        Me.TabPage1.Controls.Add(Me.Button8)
        Me.TabPage1.Controls.Add(Me.ComboBox1)
        Me.TabPage1.Controls.Add(Me.Button35)
        Me.TabPage1.Controls.Add(Me.Button11)
        Me.TabPage1.Controls.Add(Me.AreaCmb)
        Me.TabPage1.Controls.Add(Me.AddBtn)
        Me.TabPage1.Controls.Add(Me.Button27)
        Me.TabPage1.Controls.Add(Me.AddressTxt)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(533, 410)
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
        Me.NextBtn1.Location = New System.Drawing.Point(401, 359)
        Me.NextBtn1.Name = "NextBtn1"
        Me.NextBtn1.Size = New System.Drawing.Size(122, 32)
        Me.NextBtn1.TabIndex = 597
        Me.NextBtn1.Text = "Next"
        Me.NextBtn1.UseVisualStyleBackColor = False
        '
        'CountryCodeTXT
        '
        Me.CountryCodeTXT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CountryCodeTXT.Location = New System.Drawing.Point(381, 226)
        Me.CountryCodeTXT.MaxLength = 2
        Me.CountryCodeTXT.Name = "CountryCodeTXT"
        Me.CountryCodeTXT.Size = New System.Drawing.Size(142, 20)
        Me.CountryCodeTXT.TabIndex = 596
        '
        'CityTXT
        '
        Me.CityTXT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CityTXT.Location = New System.Drawing.Point(381, 200)
        Me.CityTXT.MaxLength = 40
        Me.CityTXT.Name = "CityTXT"
        Me.CityTXT.Size = New System.Drawing.Size(143, 20)
        Me.CityTXT.TabIndex = 594
        '
        'FlatTXT
        '
        Me.FlatTXT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FlatTXT.Location = New System.Drawing.Point(114, 202)
        Me.FlatTXT.MaxLength = 10
        Me.FlatTXT.Name = "FlatTXT"
        Me.FlatTXT.Size = New System.Drawing.Size(142, 20)
        Me.FlatTXT.TabIndex = 592
        '
        'BldgTXT
        '
        Me.BldgTXT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BldgTXT.Location = New System.Drawing.Point(382, 174)
        Me.BldgTXT.MaxLength = 40
        Me.BldgTXT.Name = "BldgTXT"
        Me.BldgTXT.Size = New System.Drawing.Size(143, 20)
        Me.BldgTXT.TabIndex = 590
        '
        'BlockTXT
        '
        Me.BlockTXT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BlockTXT.Location = New System.Drawing.Point(114, 176)
        Me.BlockTXT.MaxLength = 10
        Me.BlockTXT.Name = "BlockTXT"
        Me.BlockTXT.Size = New System.Drawing.Size(142, 20)
        Me.BlockTXT.TabIndex = 588
        '
        'StreetTXT
        '
        Me.StreetTXT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StreetTXT.Location = New System.Drawing.Point(382, 148)
        Me.StreetTXT.MaxLength = 60
        Me.StreetTXT.Name = "StreetTXT"
        Me.StreetTXT.Size = New System.Drawing.Size(143, 20)
        Me.StreetTXT.TabIndex = 586
        '
        'CRTxt
        '
        Me.CRTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CRTxt.Location = New System.Drawing.Point(114, 150)
        Me.CRTxt.MaxLength = 100
        Me.CRTxt.Name = "CRTxt"
        Me.CRTxt.Size = New System.Drawing.Size(142, 20)
        Me.CRTxt.TabIndex = 584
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
        Me.Button16.Location = New System.Drawing.Point(274, 226)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(108, 20)
        Me.Button16.TabIndex = 595
        Me.Button16.Text = "CountryCode"
        Me.Button16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button16.UseVisualStyleBackColor = False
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
        Me.Button23.Location = New System.Drawing.Point(274, 200)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(108, 20)
        Me.Button23.TabIndex = 593
        Me.Button23.Text = "City"
        Me.Button23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button23.UseVisualStyleBackColor = False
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
        Me.Button24.Location = New System.Drawing.Point(7, 202)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(108, 20)
        Me.Button24.TabIndex = 591
        Me.Button24.Text = "Flat / Unit"
        Me.Button24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button24.UseVisualStyleBackColor = False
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
        Me.Button21.Location = New System.Drawing.Point(275, 174)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(108, 20)
        Me.Button21.TabIndex = 589
        Me.Button21.Text = "Building"
        Me.Button21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button21.UseVisualStyleBackColor = False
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
        Me.Button22.Location = New System.Drawing.Point(7, 176)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(108, 20)
        Me.Button22.TabIndex = 587
        Me.Button22.Text = "Block"
        Me.Button22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button22.UseVisualStyleBackColor = False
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
        Me.Button20.Location = New System.Drawing.Point(275, 148)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(108, 20)
        Me.Button20.TabIndex = 585
        Me.Button20.Text = "Street"
        Me.Button20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button20.UseVisualStyleBackColor = False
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
        Me.Button19.Location = New System.Drawing.Point(7, 150)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(108, 20)
        Me.Button19.TabIndex = 583
        Me.Button19.Text = "CR No."
        Me.Button19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button19.UseVisualStyleBackColor = False
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Label2)
        Me.TabPage2.Controls.Add(Me.CreditLimitApplicableChk)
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
        Me.TabPage2.Size = New System.Drawing.Size(533, 410)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Credit Limit"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'CreditLimitApplicableChk
        '
        Me.CreditLimitApplicableChk.AutoSize = True
        Me.CreditLimitApplicableChk.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CreditLimitApplicableChk.Location = New System.Drawing.Point(10, 46)
        Me.CreditLimitApplicableChk.Name = "CreditLimitApplicableChk"
        Me.CreditLimitApplicableChk.Size = New System.Drawing.Size(144, 19)
        Me.CreditLimitApplicableChk.TabIndex = 14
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
        Me.PreviousBtn1.Location = New System.Drawing.Point(7, 363)
        Me.PreviousBtn1.Name = "PreviousBtn1"
        Me.PreviousBtn1.Size = New System.Drawing.Size(122, 32)
        Me.PreviousBtn1.TabIndex = 599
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
        Me.NextBtn2.Location = New System.Drawing.Point(405, 363)
        Me.NextBtn2.Name = "NextBtn2"
        Me.NextBtn2.Size = New System.Drawing.Size(122, 32)
        Me.NextBtn2.TabIndex = 598
        Me.NextBtn2.Text = "Next"
        Me.NextBtn2.UseVisualStyleBackColor = False
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.PreviousBtn2)
        Me.TabPage3.Controls.Add(Me.ShelfRentTXT)
        Me.TabPage3.Controls.Add(Me.Button15)
        Me.TabPage3.Controls.Add(Me.Button36)
        Me.TabPage3.Controls.Add(Me.DefTaxCalcCmb)
        Me.TabPage3.Controls.Add(Me.Button38)
        Me.TabPage3.Controls.Add(Me.Button12)
        Me.TabPage3.Controls.Add(Me.saveclose)
        Me.TabPage3.Controls.Add(Me.Button37)
        Me.TabPage3.Controls.Add(Me.PriceListCmb)
        Me.TabPage3.Controls.Add(Me.MOPCmb)
        Me.TabPage3.Controls.Add(Me.DiscPerTxt)
        Me.TabPage3.Location = New System.Drawing.Point(4, 25)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(533, 410)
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
        Me.PreviousBtn2.Location = New System.Drawing.Point(7, 362)
        Me.PreviousBtn2.Name = "PreviousBtn2"
        Me.PreviousBtn2.Size = New System.Drawing.Size(122, 32)
        Me.PreviousBtn2.TabIndex = 600
        Me.PreviousBtn2.Text = "Previous"
        Me.PreviousBtn2.UseVisualStyleBackColor = False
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
        Me.Button17.Location = New System.Drawing.Point(7, 102)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(89, 23)
        Me.Button17.TabIndex = 601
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
        Me.PartyCategoryCmb.Location = New System.Drawing.Point(96, 102)
        Me.PartyCategoryCmb.Name = "PartyCategoryCmb"
        Me.PartyCategoryCmb.Size = New System.Drawing.Size(429, 23)
        Me.PartyCategoryCmb.TabIndex = 600
        '
        'CountryTxt
        '
        Me.CountryTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CountryTxt.Location = New System.Drawing.Point(114, 228)
        Me.CountryTxt.MaxLength = 100
        Me.CountryTxt.Name = "CountryTxt"
        Me.CountryTxt.Size = New System.Drawing.Size(142, 20)
        Me.CountryTxt.TabIndex = 602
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
        Me.Button9.Location = New System.Drawing.Point(7, 228)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(108, 20)
        Me.Button9.TabIndex = 603
        Me.Button9.TabStop = False
        Me.Button9.Text = "Country"
        Me.Button9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button9.UseVisualStyleBackColor = False
        '
        'EditPartyHead
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(560, 639)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Fixlinetxt)
        Me.Controls.Add(Me.PartyNameTxtMain)
        Me.Controls.Add(Me.Button4)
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
        Me.Controls.Add(Me.MoveLbl)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "EditPartyHead"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "NewPartyHead"
        CType(Me.StateListTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TaxCategoryHeadBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AreaPartyTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerHeadTblBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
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
