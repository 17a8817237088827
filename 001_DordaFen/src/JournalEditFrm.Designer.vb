<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class JournalEditFrm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(JournalEditFrm))
        Dim LedStatementLockDateLabel1 As System.Windows.Forms.Label
        Dim LedStatementLockStatusLabel1 As System.Windows.Forms.Label
        Dim LedStatementLockDateLabel As System.Windows.Forms.Label
        Dim LedStatementLockStatusLabel As System.Windows.Forms.Label
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.ChqNoTxt = New System.Windows.Forms.TextBox()
        Me.PostingDate = New System.Windows.Forms.DateTimePicker()
        Me.VCDate = New System.Windows.Forms.DateTimePicker()
        Me.LedgerCombo = New System.Windows.Forms.ComboBox()
        Me.LedgerHeadTblBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DordaFenDBDataSet = New DordaFen.DordaFenDBDataSet()
        Me.AddBtn = New System.Windows.Forms.Button()
        Me.AmountTxt = New System.Windows.Forms.TextBox()
        Me.DescriptionTxt = New System.Windows.Forms.TextBox()
        Me.PayFromCombo = New System.Windows.Forms.ComboBox()
        Me.LedgerHeadTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LedgerHeadTblTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.LedgerHeadTblTableAdapter()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TittleHead = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.TableAdapterManager = New DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager()
        Me.LedLedgerTypeTextBox = New System.Windows.Forms.TextBox()
        Me.LedgerUnderTextBox = New System.Windows.Forms.TextBox()
        Me.LedLedgerTypeTextBox1 = New System.Windows.Forms.TextBox()
        Me.LedgerUnderTextBox1 = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        LedStatementLockDateLabel1 = New System.Windows.Forms.Label()
        Me.LedStatementLockDateDateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        LedStatementLockStatusLabel1 = New System.Windows.Forms.Label()
        Me.LedStatementLockStatusTextBox1 = New System.Windows.Forms.TextBox()
        LedStatementLockDateLabel = New System.Windows.Forms.Label()
        Me.LedStatementLockDateDateTimePicker = New System.Windows.Forms.DateTimePicker()
        LedStatementLockStatusLabel = New System.Windows.Forms.Label()
        Me.LedStatementLockStatusTextBox = New System.Windows.Forms.TextBox()
        CType(Me.LedgerHeadTblBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LedgerHeadTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Button11.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button11.FlatAppearance.BorderSize = 0
        Me.Button11.FlatAppearance.CheckedBackColor = System.Drawing.Color.DarkSlateGray
        Me.Button11.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkSlateGray
        Me.Button11.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkSlateGray
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button11.ForeColor = System.Drawing.Color.White
        Me.Button11.Location = New System.Drawing.Point(22, 221)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(150, 26)
        Me.Button11.TabIndex = 22270
        Me.Button11.Text = "Amount"
        Me.Button11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Button8.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button8.FlatAppearance.BorderSize = 0
        Me.Button8.FlatAppearance.CheckedBackColor = System.Drawing.Color.DarkSlateGray
        Me.Button8.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkSlateGray
        Me.Button8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkSlateGray
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.ForeColor = System.Drawing.Color.White
        Me.Button8.Location = New System.Drawing.Point(22, 189)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(150, 26)
        Me.Button8.TabIndex = 22269
        Me.Button8.Text = "Narration"
        Me.Button8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Button7.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button7.FlatAppearance.BorderSize = 0
        Me.Button7.FlatAppearance.CheckedBackColor = System.Drawing.Color.DarkSlateGray
        Me.Button7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkSlateGray
        Me.Button7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkSlateGray
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.ForeColor = System.Drawing.Color.White
        Me.Button7.Location = New System.Drawing.Point(22, 157)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(150, 26)
        Me.Button7.TabIndex = 22268
        Me.Button7.Text = "Debit Ledger"
        Me.Button7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Button6.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button6.FlatAppearance.BorderSize = 0
        Me.Button6.FlatAppearance.CheckedBackColor = System.Drawing.Color.DarkSlateGray
        Me.Button6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkSlateGray
        Me.Button6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkSlateGray
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.ForeColor = System.Drawing.Color.White
        Me.Button6.Location = New System.Drawing.Point(22, 125)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(150, 26)
        Me.Button6.TabIndex = 22267
        Me.Button6.Text = "Credit Ledger"
        Me.Button6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Button5.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button5.FlatAppearance.BorderSize = 0
        Me.Button5.FlatAppearance.CheckedBackColor = System.Drawing.Color.DarkSlateGray
        Me.Button5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkSlateGray
        Me.Button5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkSlateGray
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.White
        Me.Button5.Location = New System.Drawing.Point(22, 94)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(150, 26)
        Me.Button5.TabIndex = 22266
        Me.Button5.Text = "ChequeNo / Reference"
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatAppearance.CheckedBackColor = System.Drawing.Color.DarkSlateGray
        Me.Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkSlateGray
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkSlateGray
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(340, 63)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(150, 26)
        Me.Button3.TabIndex = 22265
        Me.Button3.Text = "Posting Date / Cheque Date"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatAppearance.CheckedBackColor = System.Drawing.Color.DarkSlateGray
        Me.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkSlateGray
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkSlateGray
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(22, 63)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(150, 26)
        Me.Button2.TabIndex = 22264
        Me.Button2.Text = "Date"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.UseVisualStyleBackColor = False
        '
        'ChqNoTxt
        '
        Me.ChqNoTxt.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChqNoTxt.Location = New System.Drawing.Point(172, 94)
        Me.ChqNoTxt.Name = "ChqNoTxt"
        Me.ChqNoTxt.Size = New System.Drawing.Size(480, 26)
        Me.ChqNoTxt.TabIndex = 22258
        '
        'PostingDate
        '
        Me.PostingDate.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PostingDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.PostingDate.Location = New System.Drawing.Point(490, 63)
        Me.PostingDate.Name = "PostingDate"
        Me.PostingDate.Size = New System.Drawing.Size(162, 26)
        Me.PostingDate.TabIndex = 22257
        '
        'VCDate
        '
        Me.VCDate.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VCDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.VCDate.Location = New System.Drawing.Point(172, 63)
        Me.VCDate.Name = "VCDate"
        Me.VCDate.Size = New System.Drawing.Size(162, 26)
        Me.VCDate.TabIndex = 22256
        '
        'LedgerCombo
        '
        Me.LedgerCombo.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.LedgerCombo.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.LedgerCombo.DataSource = Me.LedgerHeadTblBindingSource1
        Me.LedgerCombo.DisplayMember = "LedName"
        Me.LedgerCombo.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LedgerCombo.FormattingEnabled = True
        Me.LedgerCombo.Location = New System.Drawing.Point(172, 157)
        Me.LedgerCombo.Name = "LedgerCombo"
        Me.LedgerCombo.Size = New System.Drawing.Size(279, 26)
        Me.LedgerCombo.TabIndex = 22260
        '
        'LedgerHeadTblBindingSource1
        '
        Me.LedgerHeadTblBindingSource1.DataMember = "LedgerHeadTbl"
        Me.LedgerHeadTblBindingSource1.DataSource = Me.DordaFenDBDataSet
        '
        'DordaFenDBDataSet
        '
        Me.DordaFenDBDataSet.DataSetName = "DordaFenDBDataSet"
        Me.DordaFenDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'AddBtn
        '
        Me.AddBtn.BackColor = System.Drawing.Color.DarkSlateGray
        Me.AddBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.AddBtn.FlatAppearance.BorderSize = 0
        Me.AddBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.AddBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.AddBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AddBtn.ForeColor = System.Drawing.Color.White
        Me.AddBtn.Location = New System.Drawing.Point(382, 221)
        Me.AddBtn.Name = "AddBtn"
        Me.AddBtn.Size = New System.Drawing.Size(270, 26)
        Me.AddBtn.TabIndex = 22263
        Me.AddBtn.Text = "Edit"
        Me.AddBtn.UseVisualStyleBackColor = False
        '
        'AmountTxt
        '
        Me.AmountTxt.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AmountTxt.Location = New System.Drawing.Point(172, 221)
        Me.AmountTxt.Name = "AmountTxt"
        Me.AmountTxt.Size = New System.Drawing.Size(204, 26)
        Me.AmountTxt.TabIndex = 22262
        '
        'DescriptionTxt
        '
        Me.DescriptionTxt.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescriptionTxt.Location = New System.Drawing.Point(172, 189)
        Me.DescriptionTxt.Name = "DescriptionTxt"
        Me.DescriptionTxt.Size = New System.Drawing.Size(480, 26)
        Me.DescriptionTxt.TabIndex = 22261
        '
        'PayFromCombo
        '
        Me.PayFromCombo.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.PayFromCombo.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.PayFromCombo.DataSource = Me.LedgerHeadTblBindingSource
        Me.PayFromCombo.DisplayMember = "LedName"
        Me.PayFromCombo.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PayFromCombo.FormattingEnabled = True
        Me.PayFromCombo.Location = New System.Drawing.Point(172, 125)
        Me.PayFromCombo.Name = "PayFromCombo"
        Me.PayFromCombo.Size = New System.Drawing.Size(279, 26)
        Me.PayFromCombo.TabIndex = 22259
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
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Panel2.Controls.Add(Me.Button1)
        Me.Panel2.Controls.Add(Me.TittleHead)
        Me.Panel2.Controls.Add(Me.Button4)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(673, 45)
        Me.Panel2.TabIndex = 22271
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatAppearance.CheckedBackColor = System.Drawing.Color.DarkSlateGray
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkSlateGray
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkSlateGray
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(11, 4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(42, 36)
        Me.Button1.TabIndex = 190
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.UseVisualStyleBackColor = False
        '
        'TittleHead
        '
        Me.TittleHead.AutoSize = True
        Me.TittleHead.BackColor = System.Drawing.Color.Transparent
        Me.TittleHead.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TittleHead.ForeColor = System.Drawing.Color.White
        Me.TittleHead.Location = New System.Drawing.Point(60, 12)
        Me.TittleHead.Name = "TittleHead"
        Me.TittleHead.Size = New System.Drawing.Size(46, 24)
        Me.TittleHead.TabIndex = 45
        Me.TittleHead.Text = "Edit"
        Me.TittleHead.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button4.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(579, 0)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(94, 45)
        Me.Button4.TabIndex = 41
        Me.Button4.Text = "X"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape2.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.RectangleShape2.BorderWidth = 6
        Me.RectangleShape2.Location = New System.Drawing.Point(1011, 170)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(71, 18)
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(673, 262)
        Me.ShapeContainer1.TabIndex = 22272
        Me.ShapeContainer1.TabStop = False
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.AccountGroupHeadTableAdapter = Nothing
        Me.TableAdapterManager.AccountUndersTblTableAdapter = Nothing
        Me.TableAdapterManager.AccTBtblTableAdapter = Nothing
        Me.TableAdapterManager.ActivityMonitor2TableAdapter = Nothing
        Me.TableAdapterManager.AreaPartyTBLTableAdapter = Nothing
        Me.TableAdapterManager.AttachDocTblTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.BarcodeImageTblTableAdapter = Nothing
        Me.TableAdapterManager.BatchHeadTableAdapter = Nothing
        Me.TableAdapterManager.BranchHeadTblTableAdapter = Nothing
        Me.TableAdapterManager.BudgetAssignTableAdapter = Nothing
        Me.TableAdapterManager.BudgetMainTableAdapter = Nothing
        Me.TableAdapterManager.BVSettleTableAdapter = Nothing
        Me.TableAdapterManager.CategoryHeadTableAdapter = Nothing
        Me.TableAdapterManager.CompanyTBLTableAdapter = Nothing
        Me.TableAdapterManager.CountryListTBLTableAdapter = Nothing
        Me.TableAdapterManager.CurrencyHeadTableAdapter = Nothing
        Me.TableAdapterManager.CusTAndCTableAdapter = Nothing
        Me.TableAdapterManager.DataEntryUpdTableAdapter = Nothing
        Me.TableAdapterManager.DBverTBLTableAdapter = Nothing
        Me.TableAdapterManager.ERGTableAdapter = Nothing
        Me.TableAdapterManager.ItemDescriptionTableAdapter = Nothing
        Me.TableAdapterManager.ItemGroupTblTableAdapter = Nothing
        Me.TableAdapterManager.ItemHeadTblTableAdapter = Nothing
        Me.TableAdapterManager.LedgerHeadTblTableAdapter = Me.LedgerHeadTblTableAdapter
        Me.TableAdapterManager.LedgerMainTBLTableAdapter = Nothing
        Me.TableAdapterManager.LedgerVoucherTBLTableAdapter = Nothing
        Me.TableAdapterManager.ManufacturerTblTableAdapter = Nothing
        Me.TableAdapterManager.NotesTBLTableAdapter = Nothing
        Me.TableAdapterManager.PayRollTableAdapter = Nothing
        Me.TableAdapterManager.ProfitMarginTBLTableAdapter = Nothing
        Me.TableAdapterManager.ProjectHeadTableAdapter = Nothing
        Me.TableAdapterManager.RackHeadTblTableAdapter = Nothing
        Me.TableAdapterManager.ReminderTableAdapter = Nothing
        Me.TableAdapterManager.ReportTittleTableAdapter = Nothing
        Me.TableAdapterManager.SMSSettingsTBLTableAdapter = Nothing
        Me.TableAdapterManager.SMSStoreTBLTableAdapter = Nothing
        Me.TableAdapterManager.StateListTBLTableAdapter = Nothing
        Me.TableAdapterManager.StockLocationHeadTableAdapter = Nothing
        Me.TableAdapterManager.TaxCategoryHeadTableAdapter = Nothing
        Me.TableAdapterManager.TaxHeadTblTableAdapter = Nothing
        Me.TableAdapterManager.TransactionSingleTBLTableAdapter = Nothing
        Me.TableAdapterManager.TransactionsTBLTableAdapter = Nothing
        Me.TableAdapterManager.TransactioRpdWidthTableAdapter = Nothing
        Me.TableAdapterManager.UnitConvertionHeadTableAdapter = Nothing
        Me.TableAdapterManager.UnitTblTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.UserAcc2TableAdapter = Nothing
        Me.TableAdapterManager.UsrPrmissTableAdapter = Nothing
        Me.TableAdapterManager.VoucherSettingTBLTableAdapter = Nothing
        '
        'LedLedgerTypeTextBox
        '
        Me.LedLedgerTypeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LedgerHeadTblBindingSource, "LedLedgerType", True))
        Me.LedLedgerTypeTextBox.Enabled = False
        Me.LedLedgerTypeTextBox.Location = New System.Drawing.Point(453, 128)
        Me.LedLedgerTypeTextBox.Name = "LedLedgerTypeTextBox"
        Me.LedLedgerTypeTextBox.Size = New System.Drawing.Size(100, 20)
        Me.LedLedgerTypeTextBox.TabIndex = 1
        '
        'LedgerUnderTextBox
        '
        Me.LedgerUnderTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LedgerHeadTblBindingSource, "LedgerUnder", True))
        Me.LedgerUnderTextBox.Enabled = False
        Me.LedgerUnderTextBox.Location = New System.Drawing.Point(555, 128)
        Me.LedgerUnderTextBox.Name = "LedgerUnderTextBox"
        Me.LedgerUnderTextBox.Size = New System.Drawing.Size(97, 20)
        Me.LedgerUnderTextBox.TabIndex = 3
        '
        'LedLedgerTypeTextBox1
        '
        Me.LedLedgerTypeTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LedgerHeadTblBindingSource1, "LedLedgerType", True))
        Me.LedLedgerTypeTextBox1.Enabled = False
        Me.LedLedgerTypeTextBox1.Location = New System.Drawing.Point(453, 160)
        Me.LedLedgerTypeTextBox1.Name = "LedLedgerTypeTextBox1"
        Me.LedLedgerTypeTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.LedLedgerTypeTextBox1.TabIndex = 1
        '
        'LedgerUnderTextBox1
        '
        Me.LedgerUnderTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LedgerHeadTblBindingSource1, "LedgerUnder", True))
        Me.LedgerUnderTextBox1.Enabled = False
        Me.LedgerUnderTextBox1.Location = New System.Drawing.Point(554, 160)
        Me.LedgerUnderTextBox1.Name = "LedgerUnderTextBox1"
        Me.LedgerUnderTextBox1.Size = New System.Drawing.Size(98, 20)
        Me.LedgerUnderTextBox1.TabIndex = 3
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(LedStatementLockDateLabel1)
        Me.GroupBox2.Controls.Add(Me.LedStatementLockDateDateTimePicker1)
        Me.GroupBox2.Controls.Add(LedStatementLockStatusLabel1)
        Me.GroupBox2.Controls.Add(Me.LedStatementLockStatusTextBox1)
        Me.GroupBox2.Controls.Add(LedStatementLockDateLabel)
        Me.GroupBox2.Controls.Add(Me.LedStatementLockDateDateTimePicker)
        Me.GroupBox2.Controls.Add(LedStatementLockStatusLabel)
        Me.GroupBox2.Controls.Add(Me.LedStatementLockStatusTextBox)
        Me.GroupBox2.Location = New System.Drawing.Point(720, 344)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(117, 18)
        Me.GroupBox2.TabIndex = 22273
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "StatementLock"
        '
        'LedStatementLockDateLabel1
        '
        LedStatementLockDateLabel1.AutoSize = True
        LedStatementLockDateLabel1.Location = New System.Drawing.Point(29, 127)
        LedStatementLockDateLabel1.Name = "LedStatementLockDateLabel1"
        LedStatementLockDateLabel1.Size = New System.Drawing.Size(132, 13)
        LedStatementLockDateLabel1.TabIndex = 0
        LedStatementLockDateLabel1.Text = "Led Statement Lock Date:"
        '
        'LedStatementLockDateDateTimePicker1
        '
        Me.LedStatementLockDateDateTimePicker1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.LedgerHeadTblBindingSource1, "LedStatementLockDate", True))
        Me.LedStatementLockDateDateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.LedStatementLockDateDateTimePicker1.Location = New System.Drawing.Point(167, 123)
        Me.LedStatementLockDateDateTimePicker1.Name = "LedStatementLockDateDateTimePicker1"
        Me.LedStatementLockDateDateTimePicker1.Size = New System.Drawing.Size(100, 20)
        Me.LedStatementLockDateDateTimePicker1.TabIndex = 1
        '
        'LedStatementLockStatusLabel1
        '
        LedStatementLockStatusLabel1.AutoSize = True
        LedStatementLockStatusLabel1.Location = New System.Drawing.Point(22, 100)
        LedStatementLockStatusLabel1.Name = "LedStatementLockStatusLabel1"
        LedStatementLockStatusLabel1.Size = New System.Drawing.Size(139, 13)
        LedStatementLockStatusLabel1.TabIndex = 0
        LedStatementLockStatusLabel1.Text = "Led Statement Lock Status:"
        '
        'LedStatementLockStatusTextBox1
        '
        Me.LedStatementLockStatusTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LedgerHeadTblBindingSource1, "LedStatementLockStatus", True))
        Me.LedStatementLockStatusTextBox1.Location = New System.Drawing.Point(167, 97)
        Me.LedStatementLockStatusTextBox1.Name = "LedStatementLockStatusTextBox1"
        Me.LedStatementLockStatusTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.LedStatementLockStatusTextBox1.TabIndex = 1
        '
        'LedStatementLockDateLabel
        '
        LedStatementLockDateLabel.AutoSize = True
        LedStatementLockDateLabel.Location = New System.Drawing.Point(29, 45)
        LedStatementLockDateLabel.Name = "LedStatementLockDateLabel"
        LedStatementLockDateLabel.Size = New System.Drawing.Size(132, 13)
        LedStatementLockDateLabel.TabIndex = 2
        LedStatementLockDateLabel.Text = "Led Statement Lock Date:"
        '
        'LedStatementLockDateDateTimePicker
        '
        Me.LedStatementLockDateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.LedgerHeadTblBindingSource, "LedStatementLockDate", True))
        Me.LedStatementLockDateDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.LedStatementLockDateDateTimePicker.Location = New System.Drawing.Point(167, 41)
        Me.LedStatementLockDateDateTimePicker.Name = "LedStatementLockDateDateTimePicker"
        Me.LedStatementLockDateDateTimePicker.Size = New System.Drawing.Size(100, 20)
        Me.LedStatementLockDateDateTimePicker.TabIndex = 3
        '
        'LedStatementLockStatusLabel
        '
        LedStatementLockStatusLabel.AutoSize = True
        LedStatementLockStatusLabel.Location = New System.Drawing.Point(22, 18)
        LedStatementLockStatusLabel.Name = "LedStatementLockStatusLabel"
        LedStatementLockStatusLabel.Size = New System.Drawing.Size(139, 13)
        LedStatementLockStatusLabel.TabIndex = 0
        LedStatementLockStatusLabel.Text = "Led Statement Lock Status:"
        '
        'LedStatementLockStatusTextBox
        '
        Me.LedStatementLockStatusTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LedgerHeadTblBindingSource, "LedStatementLockStatus", True))
        Me.LedStatementLockStatusTextBox.Location = New System.Drawing.Point(167, 15)
        Me.LedStatementLockStatusTextBox.Name = "LedStatementLockStatusTextBox"
        Me.LedStatementLockStatusTextBox.Size = New System.Drawing.Size(100, 20)
        Me.LedStatementLockStatusTextBox.TabIndex = 1
        '
        'JournalEditFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(673, 262)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.LedgerUnderTextBox1)
        Me.Controls.Add(Me.LedLedgerTypeTextBox1)
        Me.Controls.Add(Me.LedgerUnderTextBox)
        Me.Controls.Add(Me.LedLedgerTypeTextBox)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.ChqNoTxt)
        Me.Controls.Add(Me.PostingDate)
        Me.Controls.Add(Me.VCDate)
        Me.Controls.Add(Me.LedgerCombo)
        Me.Controls.Add(Me.AddBtn)
        Me.Controls.Add(Me.AmountTxt)
        Me.Controls.Add(Me.DescriptionTxt)
        Me.Controls.Add(Me.PayFromCombo)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "JournalEditFrm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "JournalEditFrm"
        CType(Me.LedgerHeadTblBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LedgerHeadTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button11 As Button
    Friend WithEvents Button8 As Button
    Friend WithEvents Button7 As Button
    Friend WithEvents Button6 As Button
    Friend WithEvents Button5 As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents ChqNoTxt As TextBox
    Friend WithEvents PostingDate As DateTimePicker
    Friend WithEvents VCDate As DateTimePicker
    Friend WithEvents LedgerCombo As ComboBox
    Friend WithEvents AddBtn As Button
    Friend WithEvents AmountTxt As TextBox
    Friend WithEvents DescriptionTxt As TextBox
    Friend WithEvents PayFromCombo As ComboBox
    Friend WithEvents DordaFenDBDataSet As DordaFenDBDataSet
    Friend WithEvents LedgerHeadTblBindingSource As BindingSource
    Friend WithEvents LedgerHeadTblTableAdapter As DordaFenDBDataSetTableAdapters.LedgerHeadTblTableAdapter
    Friend WithEvents LedgerHeadTblBindingSource1 As BindingSource
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Button1 As Button
    Friend WithEvents TittleHead As Label
    Friend WithEvents Button4 As Button
    Friend WithEvents RectangleShape2 As PowerPacks.RectangleShape
    Friend WithEvents ShapeContainer1 As PowerPacks.ShapeContainer
    Friend WithEvents TableAdapterManager As DordaFenDBDataSetTableAdapters.TableAdapterManager
    Friend WithEvents LedLedgerTypeTextBox As TextBox
    Friend WithEvents LedgerUnderTextBox As TextBox
    Friend WithEvents LedLedgerTypeTextBox1 As TextBox
    Friend WithEvents LedgerUnderTextBox1 As TextBox
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents LedStatementLockDateDateTimePicker1 As DateTimePicker
    Friend WithEvents LedStatementLockStatusTextBox1 As TextBox
    Friend WithEvents LedStatementLockDateDateTimePicker As DateTimePicker
    Friend WithEvents LedStatementLockStatusTextBox As TextBox
End Class
