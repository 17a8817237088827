Namespace Global.DordaFen
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CustomsDeclaratonFrm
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
        Dim CustomsVATPercentageLabel As System.Windows.Forms.Label
        Dim CustomsDutyPercentageLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim Label9 As System.Windows.Forms.Label
        Dim Label11 As System.Windows.Forms.Label
        Dim Label12 As System.Windows.Forms.Label
        Dim Label10 As System.Windows.Forms.Label
        Dim Label13 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CustomsDeclaratonFrm))
        Me.Button4 = New System.Windows.Forms.Button()
        Me.MoveLbl = New System.Windows.Forms.Label()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.BranchHeadTblBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BranchHeadTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DordaFenDBDataSet = New DordaFen.DordaFenDBDataSet()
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
        Me.BranchHeadTblBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.CustomsVATPercentageTextBox = New System.Windows.Forms.TextBox()
        Me.CustomsDutyPercentageTextBox = New System.Windows.Forms.TextBox()
        Me.DocumentNoTXT = New System.Windows.Forms.TextBox()
        Me.DATECPicker = New System.Windows.Forms.DateTimePicker()
        Me.CIFValueTXT = New System.Windows.Forms.TextBox()
        Me.DutyCTXT = New System.Windows.Forms.TextBox()
        Me.TaxableCTXT = New System.Windows.Forms.TextBox()
        Me.VATCTXT = New System.Windows.Forms.TextBox()
        Me.DefiniteTXT = New System.Windows.Forms.TextBox()
        Me.OtherChargesTXT = New System.Windows.Forms.TextBox()
        Me.AddBtn = New System.Windows.Forms.Button()
        Me.ForignBillAmtTXT = New System.Windows.Forms.TextBox()
        Me.ForignCurrencyTXT = New System.Windows.Forms.TextBox()
        Me.BranchHeadTblTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.BranchHeadTblTableAdapter()
        Me.TableAdapterManager = New DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager()
        Me.CreditLedgerCCmb = New System.Windows.Forms.ComboBox()
        Me.LedgerHeadTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LedgerHeadTblTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.LedgerHeadTblTableAdapter()
        Me.ClearTXT = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        CustomsVATPercentageLabel = New System.Windows.Forms.Label()
        CustomsDutyPercentageLabel = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        Label7 = New System.Windows.Forms.Label()
        Label8 = New System.Windows.Forms.Label()
        Label9 = New System.Windows.Forms.Label()
        Label11 = New System.Windows.Forms.Label()
        Label12 = New System.Windows.Forms.Label()
        Label10 = New System.Windows.Forms.Label()
        Label13 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        CType(Me.BranchHeadTblBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BranchHeadTblBindingNavigator.SuspendLayout()
        CType(Me.BranchHeadTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerHeadTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'CustomsVATPercentageLabel
        '
        CustomsVATPercentageLabel.AutoSize = True
        CustomsVATPercentageLabel.BackColor = System.Drawing.SystemColors.Control
        CustomsVATPercentageLabel.Location = New System.Drawing.Point(144, 149)
        CustomsVATPercentageLabel.Name = "CustomsVATPercentageLabel"
        CustomsVATPercentageLabel.Size = New System.Drawing.Size(39, 13)
        CustomsVATPercentageLabel.TabIndex = 0
        CustomsVATPercentageLabel.Text = "VAT %"
        '
        'CustomsDutyPercentageLabel
        '
        CustomsDutyPercentageLabel.AutoSize = True
        CustomsDutyPercentageLabel.BackColor = System.Drawing.SystemColors.Control
        CustomsDutyPercentageLabel.Location = New System.Drawing.Point(258, 149)
        CustomsDutyPercentageLabel.Name = "CustomsDutyPercentageLabel"
        CustomsDutyPercentageLabel.Size = New System.Drawing.Size(40, 13)
        CustomsDutyPercentageLabel.TabIndex = 2
        CustomsDutyPercentageLabel.Text = "Duty %"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(153, 208)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(174, 13)
        Label1.TabIndex = 418
        Label1.Text = "Document No. / Bill No. / Narration"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(23, 208)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(30, 13)
        Label2.TabIndex = 420
        Label2.Text = "Date"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Location = New System.Drawing.Point(22, 141)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(229, 13)
        Label6.TabIndex = 429
        Label6.Text = "______________CIF VALUE______________"
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.Location = New System.Drawing.Point(22, 258)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(29, 13)
        Label7.TabIndex = 431
        Label7.Text = "Duty"
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.Location = New System.Drawing.Point(150, 258)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(45, 13)
        Label8.TabIndex = 433
        Label8.Text = "Taxable"
        '
        'Label9
        '
        Label9.AutoSize = True
        Label9.Location = New System.Drawing.Point(273, 258)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(28, 13)
        Label9.TabIndex = 435
        Label9.Text = "VAT"
        '
        'Label11
        '
        Label11.AutoSize = True
        Label11.Location = New System.Drawing.Point(399, 258)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(43, 13)
        Label11.TabIndex = 439
        Label11.Text = "Definite"
        '
        'Label12
        '
        Label12.AutoSize = True
        Label12.Location = New System.Drawing.Point(275, 141)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(232, 13)
        Label12.TabIndex = 441
        Label12.Text = "___________OTHER CHARGES___________"
        '
        'Label10
        '
        Label10.AutoSize = True
        Label10.Location = New System.Drawing.Point(274, 69)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(238, 13)
        Label10.TabIndex = 446
        Label10.Text = "_________FOREIGN BILL AMOUNT_________"
        '
        'Label13
        '
        Label13.AutoSize = True
        Label13.Location = New System.Drawing.Point(23, 69)
        Label13.Name = "Label13"
        Label13.Size = New System.Drawing.Size(226, 13)
        Label13.TabIndex = 444
        Label13.Text = "__________FOREIGN CURRENCY________"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Location = New System.Drawing.Point(22, 309)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(103, 13)
        Label4.TabIndex = 554
        Label4.Text = "Credit Ledger (MOP)"
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(453, 0)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(79, 33)
        Me.Button4.TabIndex = 413
        Me.Button4.Text = "X"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'MoveLbl
        '
        Me.MoveLbl.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.MoveLbl.Dock = System.Windows.Forms.DockStyle.Top
        Me.MoveLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MoveLbl.ForeColor = System.Drawing.Color.White
        Me.MoveLbl.Location = New System.Drawing.Point(0, 0)
        Me.MoveLbl.Name = "MoveLbl"
        Me.MoveLbl.Size = New System.Drawing.Size(531, 33)
        Me.MoveLbl.TabIndex = 414
        Me.MoveLbl.Text = "  Customs Declaration"
        Me.MoveLbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RectangleShape2.BorderWidth = 6
        Me.RectangleShape2.Location = New System.Drawing.Point(905, 316)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(49, 17)
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(531, 422)
        Me.ShapeContainer1.TabIndex = 415
        Me.ShapeContainer1.TabStop = False
        '
        'BranchHeadTblBindingNavigator
        '
        Me.BranchHeadTblBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.BranchHeadTblBindingNavigator.BindingSource = Me.BranchHeadTblBindingSource
        Me.BranchHeadTblBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.BranchHeadTblBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.BranchHeadTblBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.BranchHeadTblBindingNavigatorSaveItem})
        Me.BranchHeadTblBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.BranchHeadTblBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.BranchHeadTblBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.BranchHeadTblBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.BranchHeadTblBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.BranchHeadTblBindingNavigator.Name = "BranchHeadTblBindingNavigator"
        Me.BranchHeadTblBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.BranchHeadTblBindingNavigator.Size = New System.Drawing.Size(531, 25)
        Me.BranchHeadTblBindingNavigator.TabIndex = 416
        Me.BranchHeadTblBindingNavigator.Text = "BindingNavigator1"
        Me.BranchHeadTblBindingNavigator.Visible = False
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
        'BranchHeadTblBindingSource
        '
        Me.BranchHeadTblBindingSource.DataMember = "BranchHeadTbl"
        Me.BranchHeadTblBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'DordaFenDBDataSet
        '
        Me.DordaFenDBDataSet.DataSetName = "DordaFenDBDataSet"
        Me.DordaFenDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'BranchHeadTblBindingNavigatorSaveItem
        '
        Me.BranchHeadTblBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BranchHeadTblBindingNavigatorSaveItem.Image = CType(resources.GetObject("BranchHeadTblBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.BranchHeadTblBindingNavigatorSaveItem.Name = "BranchHeadTblBindingNavigatorSaveItem"
        Me.BranchHeadTblBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.BranchHeadTblBindingNavigatorSaveItem.Text = "Save Data"
        '
        'CustomsVATPercentageTextBox
        '
        Me.CustomsVATPercentageTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CustomsVATPercentageTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BranchHeadTblBindingSource, "CustomsVATPercentage", True))
        Me.CustomsVATPercentageTextBox.Location = New System.Drawing.Point(147, 163)
        Me.CustomsVATPercentageTextBox.Name = "CustomsVATPercentageTextBox"
        Me.CustomsVATPercentageTextBox.Size = New System.Drawing.Size(110, 20)
        Me.CustomsVATPercentageTextBox.TabIndex = 1
        '
        'CustomsDutyPercentageTextBox
        '
        Me.CustomsDutyPercentageTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CustomsDutyPercentageTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BranchHeadTblBindingSource, "CustomsDutyPercentage", True))
        Me.CustomsDutyPercentageTextBox.Location = New System.Drawing.Point(261, 163)
        Me.CustomsDutyPercentageTextBox.Name = "CustomsDutyPercentageTextBox"
        Me.CustomsDutyPercentageTextBox.Size = New System.Drawing.Size(110, 20)
        Me.CustomsDutyPercentageTextBox.TabIndex = 3
        '
        'DocumentNoTXT
        '
        Me.DocumentNoTXT.Location = New System.Drawing.Point(156, 221)
        Me.DocumentNoTXT.Name = "DocumentNoTXT"
        Me.DocumentNoTXT.Size = New System.Drawing.Size(351, 20)
        Me.DocumentNoTXT.TabIndex = 5
        '
        'DATECPicker
        '
        Me.DATECPicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DATECPicker.Location = New System.Drawing.Point(26, 221)
        Me.DATECPicker.Name = "DATECPicker"
        Me.DATECPicker.Size = New System.Drawing.Size(124, 20)
        Me.DATECPicker.TabIndex = 4
        '
        'CIFValueTXT
        '
        Me.CIFValueTXT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CIFValueTXT.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CIFValueTXT.Location = New System.Drawing.Point(25, 154)
        Me.CIFValueTXT.Name = "CIFValueTXT"
        Me.CIFValueTXT.Size = New System.Drawing.Size(223, 40)
        Me.CIFValueTXT.TabIndex = 2
        '
        'DutyCTXT
        '
        Me.DutyCTXT.Location = New System.Drawing.Point(25, 272)
        Me.DutyCTXT.Name = "DutyCTXT"
        Me.DutyCTXT.Size = New System.Drawing.Size(109, 20)
        Me.DutyCTXT.TabIndex = 430
        '
        'TaxableCTXT
        '
        Me.TaxableCTXT.Location = New System.Drawing.Point(153, 272)
        Me.TaxableCTXT.Name = "TaxableCTXT"
        Me.TaxableCTXT.Size = New System.Drawing.Size(107, 20)
        Me.TaxableCTXT.TabIndex = 432
        '
        'VATCTXT
        '
        Me.VATCTXT.Location = New System.Drawing.Point(276, 272)
        Me.VATCTXT.Name = "VATCTXT"
        Me.VATCTXT.Size = New System.Drawing.Size(107, 20)
        Me.VATCTXT.TabIndex = 434
        '
        'DefiniteTXT
        '
        Me.DefiniteTXT.Location = New System.Drawing.Point(402, 272)
        Me.DefiniteTXT.Name = "DefiniteTXT"
        Me.DefiniteTXT.Size = New System.Drawing.Size(105, 20)
        Me.DefiniteTXT.TabIndex = 438
        '
        'OtherChargesTXT
        '
        Me.OtherChargesTXT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OtherChargesTXT.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OtherChargesTXT.Location = New System.Drawing.Point(278, 154)
        Me.OtherChargesTXT.Name = "OtherChargesTXT"
        Me.OtherChargesTXT.Size = New System.Drawing.Size(229, 40)
        Me.OtherChargesTXT.TabIndex = 3
        '
        'AddBtn
        '
        Me.AddBtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.AddBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.AddBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.AddBtn.FlatAppearance.BorderSize = 0
        Me.AddBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.AddBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.AddBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AddBtn.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddBtn.ForeColor = System.Drawing.Color.White
        Me.AddBtn.Location = New System.Drawing.Point(350, 368)
        Me.AddBtn.Name = "AddBtn"
        Me.AddBtn.Size = New System.Drawing.Size(157, 33)
        Me.AddBtn.TabIndex = 7
        Me.AddBtn.Text = "Add"
        Me.AddBtn.UseVisualStyleBackColor = False
        '
        'ForignBillAmtTXT
        '
        Me.ForignBillAmtTXT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ForignBillAmtTXT.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForignBillAmtTXT.Location = New System.Drawing.Point(278, 82)
        Me.ForignBillAmtTXT.Name = "ForignBillAmtTXT"
        Me.ForignBillAmtTXT.Size = New System.Drawing.Size(229, 40)
        Me.ForignBillAmtTXT.TabIndex = 1
        '
        'ForignCurrencyTXT
        '
        Me.ForignCurrencyTXT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ForignCurrencyTXT.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForignCurrencyTXT.Location = New System.Drawing.Point(25, 82)
        Me.ForignCurrencyTXT.Name = "ForignCurrencyTXT"
        Me.ForignCurrencyTXT.Size = New System.Drawing.Size(223, 40)
        Me.ForignCurrencyTXT.TabIndex = 0
        '
        'BranchHeadTblTableAdapter
        '
        Me.BranchHeadTblTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.AccountGroupHeadTableAdapter = Nothing
        Me.TableAdapterManager.AccountUndersTblTableAdapter = Nothing
        Me.TableAdapterManager.AccTBtblTableAdapter = Nothing
        Me.TableAdapterManager.ActivityMonitor2TableAdapter = Nothing
        Me.TableAdapterManager.AlternativeItemsTableAdapter = Nothing
        Me.TableAdapterManager.AMCTBLTableAdapter = Nothing
        Me.TableAdapterManager.AreaPartyTBLTableAdapter = Nothing
        Me.TableAdapterManager.AttachDocTblTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.BalanceSheetAssetsTableAdapter = Nothing
        Me.TableAdapterManager.BalanceSheetLiabilitiesTableAdapter = Nothing
        Me.TableAdapterManager.BalanceSheetVerticalTBLTableAdapter = Nothing
        Me.TableAdapterManager.BarcodeImageTblTableAdapter = Nothing
        Me.TableAdapterManager.BatchAutoGenTableAdapter = Nothing
        Me.TableAdapterManager.BatchHeadTableAdapter = Nothing
        Me.TableAdapterManager.BranchHeadTblTableAdapter = Me.BranchHeadTblTableAdapter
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
        Me.TableAdapterManager.StateListTBLTableAdapter = Nothing
        Me.TableAdapterManager.StkRptWidthRpTableAdapter = Nothing
        Me.TableAdapterManager.StockLocationHeadTableAdapter = Nothing
        Me.TableAdapterManager.StockOrderRequestTableAdapter = Nothing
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
        Me.TableAdapterManager.WIPCategoryHeadTableAdapter = Nothing
        Me.TableAdapterManager.WIPNotesTableAdapter = Nothing
        Me.TableAdapterManager.WIPStagesTableAdapter = Nothing
        Me.TableAdapterManager.YearEndBalanceTBLTableAdapter = Nothing
        Me.TableAdapterManager.ZPOSReportTableAdapter = Nothing
        '
        'CreditLedgerCCmb
        '
        Me.CreditLedgerCCmb.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.CreditLedgerCCmb.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.CreditLedgerCCmb.DataSource = Me.LedgerHeadTblBindingSource
        Me.CreditLedgerCCmb.DisplayMember = "LedName"
        Me.CreditLedgerCCmb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CreditLedgerCCmb.FormattingEnabled = True
        Me.CreditLedgerCCmb.Location = New System.Drawing.Point(25, 322)
        Me.CreditLedgerCCmb.Name = "CreditLedgerCCmb"
        Me.CreditLedgerCCmb.Size = New System.Drawing.Size(482, 24)
        Me.CreditLedgerCCmb.TabIndex = 6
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
        'ClearTXT
        '
        Me.ClearTXT.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ClearTXT.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClearTXT.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.ClearTXT.FlatAppearance.BorderSize = 0
        Me.ClearTXT.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.ClearTXT.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.ClearTXT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ClearTXT.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClearTXT.ForeColor = System.Drawing.Color.White
        Me.ClearTXT.Location = New System.Drawing.Point(26, 368)
        Me.ClearTXT.Name = "ClearTXT"
        Me.ClearTXT.Size = New System.Drawing.Size(157, 33)
        Me.ClearTXT.TabIndex = 555
        Me.ClearTXT.Text = "Cancel"
        Me.ClearTXT.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.CustomsVATPercentageTextBox)
        Me.Panel1.Controls.Add(CustomsVATPercentageLabel)
        Me.Panel1.Controls.Add(Me.CustomsDutyPercentageTextBox)
        Me.Panel1.Controls.Add(CustomsDutyPercentageLabel)
        Me.Panel1.Location = New System.Drawing.Point(12, 45)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(23, 17)
        Me.Panel1.TabIndex = 556
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(390, 328)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(105, 24)
        Me.Button1.TabIndex = 556
        Me.Button1.Text = "Ok"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(467, 45)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(45, 13)
        Me.LinkLabel1.TabIndex = 558
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Settings"
        '
        'CustomsDeclaratonFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(531, 422)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.ClearTXT)
        Me.Controls.Add(Me.CreditLedgerCCmb)
        Me.Controls.Add(Label4)
        Me.Controls.Add(Me.ForignBillAmtTXT)
        Me.Controls.Add(Label10)
        Me.Controls.Add(Me.ForignCurrencyTXT)
        Me.Controls.Add(Label13)
        Me.Controls.Add(Me.AddBtn)
        Me.Controls.Add(Me.OtherChargesTXT)
        Me.Controls.Add(Label12)
        Me.Controls.Add(Label11)
        Me.Controls.Add(Me.DefiniteTXT)
        Me.Controls.Add(Label9)
        Me.Controls.Add(Me.VATCTXT)
        Me.Controls.Add(Label8)
        Me.Controls.Add(Me.TaxableCTXT)
        Me.Controls.Add(Label7)
        Me.Controls.Add(Me.DutyCTXT)
        Me.Controls.Add(Me.CIFValueTXT)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Me.DATECPicker)
        Me.Controls.Add(Label1)
        Me.Controls.Add(Me.DocumentNoTXT)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.MoveLbl)
        Me.Controls.Add(Label6)
        Me.Controls.Add(Me.BranchHeadTblBindingNavigator)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "CustomsDeclaratonFrm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CustomsDeclaratonFrm"
        CType(Me.BranchHeadTblBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BranchHeadTblBindingNavigator.ResumeLayout(False)
        Me.BranchHeadTblBindingNavigator.PerformLayout()
        CType(Me.BranchHeadTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerHeadTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Button4 As Button
    Friend WithEvents MoveLbl As Label
    Friend WithEvents RectangleShape2 As PowerPacks.RectangleShape
    Friend WithEvents ShapeContainer1 As PowerPacks.ShapeContainer
    Friend WithEvents DordaFenDBDataSet As DordaFenDBDataSet
    Friend WithEvents BranchHeadTblBindingSource As BindingSource
    Friend WithEvents BranchHeadTblTableAdapter As DordaFenDBDataSetTableAdapters.BranchHeadTblTableAdapter
    Friend WithEvents TableAdapterManager As DordaFenDBDataSetTableAdapters.TableAdapterManager
    Friend WithEvents BranchHeadTblBindingNavigator As BindingNavigator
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
    Friend WithEvents BranchHeadTblBindingNavigatorSaveItem As ToolStripButton
    Friend WithEvents CustomsVATPercentageTextBox As TextBox
    Friend WithEvents CustomsDutyPercentageTextBox As TextBox
    Friend WithEvents DocumentNoTXT As TextBox
    Friend WithEvents DATECPicker As DateTimePicker
    Friend WithEvents CIFValueTXT As TextBox
    Friend WithEvents DutyCTXT As TextBox
    Friend WithEvents TaxableCTXT As TextBox
    Friend WithEvents VATCTXT As TextBox
    Friend WithEvents DefiniteTXT As TextBox
    Friend WithEvents OtherChargesTXT As TextBox
    Friend WithEvents AddBtn As Button
    Friend WithEvents ForignBillAmtTXT As TextBox
    Friend WithEvents ForignCurrencyTXT As TextBox
    Friend WithEvents CreditLedgerCCmb As ComboBox
    Friend WithEvents LedgerHeadTblBindingSource As BindingSource
    Friend WithEvents LedgerHeadTblTableAdapter As DordaFenDBDataSetTableAdapters.LedgerHeadTblTableAdapter
    Friend WithEvents ClearTXT As Button
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Button1 As Button
    Friend WithEvents LinkLabel1 As LinkLabel
End Class
End Namespace
