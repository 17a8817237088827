<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EditPartyHead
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
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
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
        Me.Button9 = New System.Windows.Forms.Button()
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
        Me.LedgerHeadTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LedgerHeadTblTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.LedgerHeadTblTableAdapter()
        Me.TableAdapterManager = New DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager()
        Me.LedgerHeadTblDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LedgID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LedDisplayName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LedMobNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PartyNameTxtMain = New System.Windows.Forms.TextBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.DefTaxCalcCmb = New System.Windows.Forms.ComboBox()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Fixlinetxt = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.LedgerHeadTblBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.ShelfRentTXT = New System.Windows.Forms.TextBox()
        Me.Button15 = New System.Windows.Forms.Button()
        CType(Me.StateListTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TaxCategoryHeadBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AreaPartyTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerHeadTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerHeadTblDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerHeadTblBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Button4.Location = New System.Drawing.Point(688, 0)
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
        Me.ShapeContainer1.Size = New System.Drawing.Size(771, 634)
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
        Me.Button13.Location = New System.Drawing.Point(13, 100)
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
        Me.DisplayNameTxt.Location = New System.Drawing.Point(102, 100)
        Me.DisplayNameTxt.Name = "DisplayNameTxt"
        Me.DisplayNameTxt.Size = New System.Drawing.Size(405, 22)
        Me.DisplayNameTxt.TabIndex = 2
        '
        'LedStateComboBox
        '
        Me.LedStateComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.LedStateComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.LedStateComboBox.DataSource = Me.StateListTBLBindingSource
        Me.LedStateComboBox.DisplayMember = "StState"
        Me.LedStateComboBox.FormattingEnabled = True
        Me.LedStateComboBox.Location = New System.Drawing.Point(102, 185)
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
        Me.ComboBox1.Location = New System.Drawing.Point(102, 243)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(405, 23)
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
        Me.Button11.Location = New System.Drawing.Point(13, 243)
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
        Me.AddBtn.Location = New System.Drawing.Point(216, 213)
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
        Me.DiscPerTxt.Location = New System.Drawing.Point(335, 425)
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
        Me.MOPCmb.Location = New System.Drawing.Point(335, 508)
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
        Me.PriceListCmb.Location = New System.Drawing.Point(335, 480)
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
        Me.Button36.Location = New System.Drawing.Point(223, 425)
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
        Me.Button37.Location = New System.Drawing.Point(223, 508)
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
        Me.Button38.Location = New System.Drawing.Point(223, 480)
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
        Me.AreaCmb.Location = New System.Drawing.Point(102, 213)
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
        Me.Button35.Location = New System.Drawing.Point(13, 213)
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
        Me.Button34.Location = New System.Drawing.Point(13, 157)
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
        Me.EmailTxt.Location = New System.Drawing.Point(102, 157)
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
        Me.CriditDaysAction.Location = New System.Drawing.Point(13, 484)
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
        Me.Button10.Location = New System.Drawing.Point(13, 442)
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
        Me.CreditLimitDaysTxt.Location = New System.Drawing.Point(13, 463)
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
        Me.CreditLimitAmtAction.Location = New System.Drawing.Point(118, 484)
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
        Me.Button25.Location = New System.Drawing.Point(118, 442)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(99, 22)
        Me.Button25.TabIndex = 433
        Me.Button25.Text = "Credit Limit Amt"
        Me.Button25.UseVisualStyleBackColor = False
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
        Me.Button9.Location = New System.Drawing.Point(13, 347)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(89, 70)
        Me.Button9.TabIndex = 432
        Me.Button9.Text = "Description"
        Me.Button9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button9.UseVisualStyleBackColor = False
        '
        'DescriptionTxt
        '
        Me.DescriptionTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DescriptionTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescriptionTxt.Location = New System.Drawing.Point(102, 347)
        Me.DescriptionTxt.Multiline = True
        Me.DescriptionTxt.Name = "DescriptionTxt"
        Me.DescriptionTxt.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.DescriptionTxt.Size = New System.Drawing.Size(405, 70)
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
        Me.Button27.Location = New System.Drawing.Point(13, 274)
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
        Me.AddressTxt.Location = New System.Drawing.Point(102, 274)
        Me.AddressTxt.Multiline = True
        Me.AddressTxt.Name = "AddressTxt"
        Me.AddressTxt.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.AddressTxt.Size = New System.Drawing.Size(405, 67)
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
        Me.Button7.Location = New System.Drawing.Point(13, 129)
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
        Me.MobNoTxt.Location = New System.Drawing.Point(102, 129)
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
        Me.Button8.Location = New System.Drawing.Point(263, 185)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(89, 22)
        Me.Button8.TabIndex = 429
        Me.Button8.Text = "State Code"
        Me.Button8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button8.UseVisualStyleBackColor = False
        '
        'StateCodeTxt
        '
        Me.StateCodeTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StateCodeTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StateCodeTxt.Location = New System.Drawing.Point(352, 185)
        Me.StateCodeTxt.Name = "StateCodeTxt"
        Me.StateCodeTxt.Size = New System.Drawing.Size(155, 22)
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
        Me.Button6.Location = New System.Drawing.Point(13, 185)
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
        Me.Button3.Location = New System.Drawing.Point(263, 157)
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
        Me.TaxRegNo.Location = New System.Drawing.Point(352, 157)
        Me.TaxRegNo.Name = "TaxRegNo"
        Me.TaxRegNo.Size = New System.Drawing.Size(155, 22)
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
        Me.Button2.Location = New System.Drawing.Point(13, 72)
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
        Me.LedIdTxt.Location = New System.Drawing.Point(102, 72)
        Me.LedIdTxt.Name = "LedIdTxt"
        Me.LedIdTxt.Size = New System.Drawing.Size(405, 22)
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
        Me.Button1.Location = New System.Drawing.Point(13, 44)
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
        Me.LedNameTxt.Location = New System.Drawing.Point(102, 44)
        Me.LedNameTxt.Name = "LedNameTxt"
        Me.LedNameTxt.Size = New System.Drawing.Size(405, 22)
        Me.LedNameTxt.TabIndex = 0
        '
        'CreditLimitAmtTxt
        '
        Me.CreditLimitAmtTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CreditLimitAmtTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CreditLimitAmtTxt.Location = New System.Drawing.Point(118, 463)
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
        Me.saveclose.Location = New System.Drawing.Point(163, 585)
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
        Me.MoveLbl.Size = New System.Drawing.Size(771, 33)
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
        Me.TableAdapterManager.AreaPartyTBLTableAdapter = Me.AreaPartyTBLTableAdapter
        Me.TableAdapterManager.AttachDocTblTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.BalanceSheetAssetsTableAdapter = Nothing
        Me.TableAdapterManager.BalanceSheetLiabilitiesTableAdapter = Nothing
        Me.TableAdapterManager.BarcodeImageTblTableAdapter = Nothing
        Me.TableAdapterManager.BatchAutoGenTableAdapter = Nothing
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
        Me.TableAdapterManager.DaySummaryCategoryTableAdapter = Nothing
        Me.TableAdapterManager.DaySummaryItemTableAdapter = Nothing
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
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.LedgerHeadTblDataGridView.DefaultCellStyle = DataGridViewCellStyle6
        Me.LedgerHeadTblDataGridView.Location = New System.Drawing.Point(516, 44)
        Me.LedgerHeadTblDataGridView.Name = "LedgerHeadTblDataGridView"
        Me.LedgerHeadTblDataGridView.ReadOnly = True
        Me.LedgerHeadTblDataGridView.RowHeadersVisible = False
        Me.LedgerHeadTblDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.LedgerHeadTblDataGridView.Size = New System.Drawing.Size(245, 573)
        Me.LedgerHeadTblDataGridView.TabIndex = 445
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
        Me.DefTaxCalcCmb.Location = New System.Drawing.Point(335, 452)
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
        Me.Button12.Location = New System.Drawing.Point(223, 452)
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
        Me.Button5.Location = New System.Drawing.Point(263, 129)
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
        Me.Fixlinetxt.Location = New System.Drawing.Point(352, 129)
        Me.Fixlinetxt.Name = "Fixlinetxt"
        Me.Fixlinetxt.Size = New System.Drawing.Size(155, 22)
        Me.Fixlinetxt.TabIndex = 4
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label1.Location = New System.Drawing.Point(43, 566)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(433, 13)
        Me.Label1.TabIndex = 454
        Me.Label1.Text = "_______________________________________________________________________"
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
        Me.Button14.Location = New System.Drawing.Point(263, 213)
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
        Me.ComboBox2.Location = New System.Drawing.Point(352, 213)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(155, 23)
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
        Me.ShelfRentTXT.Location = New System.Drawing.Point(335, 537)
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
        Me.Button15.Location = New System.Drawing.Point(223, 537)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(112, 22)
        Me.Button15.TabIndex = 458
        Me.Button15.Text = "Shelf Rent"
        Me.Button15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button15.UseVisualStyleBackColor = False
        '
        'EditPartyHead
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(771, 634)
        Me.Controls.Add(Me.ShelfRentTXT)
        Me.Controls.Add(Me.Button15)
        Me.Controls.Add(Me.Button14)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.DefTaxCalcCmb)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Fixlinetxt)
        Me.Controls.Add(Me.PartyNameTxtMain)
        Me.Controls.Add(Me.LedgerHeadTblDataGridView)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.MoveLbl)
        Me.Controls.Add(Me.pernewtxt)
        Me.Controls.Add(Me.saveclose)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.DisplayNameTxt)
        Me.Controls.Add(Me.LedStateComboBox)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.AddBtn)
        Me.Controls.Add(Me.DiscPerTxt)
        Me.Controls.Add(Me.MOPCmb)
        Me.Controls.Add(Me.PriceListCmb)
        Me.Controls.Add(Me.Button36)
        Me.Controls.Add(Me.Button37)
        Me.Controls.Add(Me.Button38)
        Me.Controls.Add(Me.AreaCmb)
        Me.Controls.Add(Me.Button35)
        Me.Controls.Add(Me.Button34)
        Me.Controls.Add(Me.EmailTxt)
        Me.Controls.Add(Me.CriditDaysAction)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.CreditLimitDaysTxt)
        Me.Controls.Add(Me.CreditLimitAmtAction)
        Me.Controls.Add(Me.Button25)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.DescriptionTxt)
        Me.Controls.Add(Me.Button27)
        Me.Controls.Add(Me.AddressTxt)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.MobNoTxt)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.StateCodeTxt)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.TaxRegNo)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.LedIdTxt)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.LedNameTxt)
        Me.Controls.Add(Me.CreditLimitAmtTxt)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "EditPartyHead"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "NewPartyHead"
        CType(Me.StateListTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TaxCategoryHeadBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AreaPartyTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerHeadTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerHeadTblDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerHeadTblBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents DisplayNameTxt As System.Windows.Forms.TextBox
    Friend WithEvents LedStateComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents AddBtn As System.Windows.Forms.Button
    Friend WithEvents DiscPerTxt As System.Windows.Forms.TextBox
    Friend WithEvents MOPCmb As System.Windows.Forms.ComboBox
    Friend WithEvents PriceListCmb As System.Windows.Forms.ComboBox
    Friend WithEvents Button36 As System.Windows.Forms.Button
    Friend WithEvents Button37 As System.Windows.Forms.Button
    Friend WithEvents Button38 As System.Windows.Forms.Button
    Friend WithEvents AreaCmb As System.Windows.Forms.ComboBox
    Friend WithEvents Button35 As System.Windows.Forms.Button
    Friend WithEvents Button34 As System.Windows.Forms.Button
    Friend WithEvents EmailTxt As System.Windows.Forms.TextBox
    Friend WithEvents CriditDaysAction As System.Windows.Forms.ComboBox
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents CreditLimitDaysTxt As System.Windows.Forms.TextBox
    Friend WithEvents CreditLimitAmtAction As System.Windows.Forms.ComboBox
    Friend WithEvents Button25 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents DescriptionTxt As System.Windows.Forms.TextBox
    Friend WithEvents Button27 As System.Windows.Forms.Button
    Friend WithEvents AddressTxt As System.Windows.Forms.TextBox
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents MobNoTxt As System.Windows.Forms.TextBox
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents StateCodeTxt As System.Windows.Forms.TextBox
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents TaxRegNo As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents LedIdTxt As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents LedNameTxt As System.Windows.Forms.TextBox
    Friend WithEvents CreditLimitAmtTxt As System.Windows.Forms.TextBox
    Friend WithEvents DordaFenDBDataSet As DordaFen.DordaFenDBDataSet
    Friend WithEvents AreaPartyTBLBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AreaPartyTBLTableAdapter As DordaFen.DordaFenDBDataSetTableAdapters.AreaPartyTBLTableAdapter
    Friend WithEvents saveclose As System.Windows.Forms.Button
    Friend WithEvents StateListTBLBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents StateListTBLTableAdapter As DordaFen.DordaFenDBDataSetTableAdapters.StateListTBLTableAdapter
    Friend WithEvents TaxCategoryHeadBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TaxCategoryHeadTableAdapter As DordaFen.DordaFenDBDataSetTableAdapters.TaxCategoryHeadTableAdapter
    Friend WithEvents pernewtxt As System.Windows.Forms.TextBox
    Friend WithEvents permissiontimer As System.Windows.Forms.Timer
    Friend WithEvents MoveLbl As System.Windows.Forms.Label
    Friend WithEvents LedgerHeadTblBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LedgerHeadTblTableAdapter As DordaFen.DordaFenDBDataSetTableAdapters.LedgerHeadTblTableAdapter
    Friend WithEvents TableAdapterManager As DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager
    Friend WithEvents LedgerHeadTblDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LedgID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LedDisplayName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LedMobNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PartyNameTxtMain As System.Windows.Forms.TextBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents DefTaxCalcCmb As System.Windows.Forms.ComboBox
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Fixlinetxt As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents LedgerHeadTblBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents ShelfRentTXT As System.Windows.Forms.TextBox
    Friend WithEvents Button15 As System.Windows.Forms.Button
End Class
