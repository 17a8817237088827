<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class StockLocationHeadFrm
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
        Dim StockLocBranchLabel As System.Windows.Forms.Label
        Dim StockLocationNameLabel As System.Windows.Forms.Label
        Dim StockLocationNameLabel1 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(StockLocationHeadFrm))
        Me.DordaFenDBDataSet = New DordaFen.DordaFenDBDataSet()
        Me.StockLocationHeadBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StockLocationHeadTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.StockLocationHeadTableAdapter()
        Me.TableAdapterManager = New DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager()
        Me.StockLocationHeadBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.StockLocationHeadBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.SaveBtn2 = New System.Windows.Forms.Button()
        Me.BranchTxt = New System.Windows.Forms.TextBox()
        Me.StockLocationHeadBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.StockLocBranchTextBox = New System.Windows.Forms.TextBox()
        Me.StockLocationNameTextBox = New System.Windows.Forms.TextBox()
        Me.StockLocationNameTextBox1 = New System.Windows.Forms.TextBox()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.perdeltxt = New System.Windows.Forms.TextBox()
        Me.peredittxt = New System.Windows.Forms.TextBox()
        Me.pernewtxt = New System.Windows.Forms.TextBox()
        Me.perviewtxt = New System.Windows.Forms.TextBox()
        Me.PermissionTimer = New System.Windows.Forms.Timer(Me.components)
        Me.Button2 = New System.Windows.Forms.Button()
        Me.MoveLbl = New System.Windows.Forms.Label()
        StockLocBranchLabel = New System.Windows.Forms.Label()
        StockLocationNameLabel = New System.Windows.Forms.Label()
        StockLocationNameLabel1 = New System.Windows.Forms.Label()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StockLocationHeadBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StockLocationHeadBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StockLocationHeadBindingNavigator.SuspendLayout()
        CType(Me.StockLocationHeadBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'StockLocBranchLabel
        '
        StockLocBranchLabel.AutoSize = True
        StockLocBranchLabel.Location = New System.Drawing.Point(520, 302)
        StockLocBranchLabel.Name = "StockLocBranchLabel"
        StockLocBranchLabel.Size = New System.Drawing.Size(96, 13)
        StockLocBranchLabel.TabIndex = 26
        StockLocBranchLabel.Text = "Stock Loc Branch:"
        '
        'StockLocationNameLabel
        '
        StockLocationNameLabel.AutoSize = True
        StockLocationNameLabel.Location = New System.Drawing.Point(503, 328)
        StockLocationNameLabel.Name = "StockLocationNameLabel"
        StockLocationNameLabel.Size = New System.Drawing.Size(113, 13)
        StockLocationNameLabel.TabIndex = 27
        StockLocationNameLabel.Text = "Stock Location Name:"
        '
        'StockLocationNameLabel1
        '
        StockLocationNameLabel1.AutoSize = True
        StockLocationNameLabel1.Location = New System.Drawing.Point(526, 209)
        StockLocationNameLabel1.Name = "StockLocationNameLabel1"
        StockLocationNameLabel1.Size = New System.Drawing.Size(113, 13)
        StockLocationNameLabel1.TabIndex = 28
        StockLocationNameLabel1.Text = "Stock Location Name:"
        '
        'DordaFenDBDataSet
        '
        Me.DordaFenDBDataSet.DataSetName = "DordaFenDBDataSet"
        Me.DordaFenDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'StockLocationHeadBindingSource
        '
        Me.StockLocationHeadBindingSource.DataMember = "StockLocationHead"
        Me.StockLocationHeadBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'StockLocationHeadTableAdapter
        '
        Me.StockLocationHeadTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.ItemHeadSettingsTableAdapter = Nothing
        Me.TableAdapterManager.ItemHeadTblTableAdapter = Nothing
        Me.TableAdapterManager.LedgerHeadTblTableAdapter = Nothing
        Me.TableAdapterManager.LedgerMainTBLTableAdapter = Nothing
        Me.TableAdapterManager.LedgerVoucherTBLTableAdapter = Nothing
        Me.TableAdapterManager.ManufacturerTblTableAdapter = Nothing
        Me.TableAdapterManager.NotesTBLTableAdapter = Nothing
        Me.TableAdapterManager.PayRollTableAdapter = Nothing
        Me.TableAdapterManager.ProfitMarginTBLTableAdapter = Nothing
        Me.TableAdapterManager.ProjectHeadTableAdapter = Nothing
        Me.TableAdapterManager.ProjectItemHeadTableAdapter = Nothing
        Me.TableAdapterManager.RackHeadTblTableAdapter = Nothing
        Me.TableAdapterManager.ReminderTableAdapter = Nothing
        Me.TableAdapterManager.ReportTittleTableAdapter = Nothing
        Me.TableAdapterManager.SerialsLedTBLTableAdapter = Nothing
        Me.TableAdapterManager.SerialsTBLTableAdapter = Nothing
        Me.TableAdapterManager.SMSSettingsTBLTableAdapter = Nothing
        Me.TableAdapterManager.SMSStoreTBLTableAdapter = Nothing
        Me.TableAdapterManager.SMSTemplateTBLTableAdapter = Nothing
        Me.TableAdapterManager.StateListTBLTableAdapter = Nothing
        Me.TableAdapterManager.StockLocationHeadTableAdapter = Me.StockLocationHeadTableAdapter
        Me.TableAdapterManager.TaxCategoryHeadTableAdapter = Nothing
        Me.TableAdapterManager.TaxHeadTblTableAdapter = Nothing
        Me.TableAdapterManager.TaxSummaryTBLTableAdapter = Nothing
        Me.TableAdapterManager.TransactionSingleTBLTableAdapter = Nothing
        Me.TableAdapterManager.TransactionsTBLTableAdapter = Nothing
        Me.TableAdapterManager.TransactioRpdWidthTableAdapter = Nothing
        Me.TableAdapterManager.UnitConvertionHeadTableAdapter = Nothing
        Me.TableAdapterManager.UnitTblTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.UserAcc2TableAdapter = Nothing
        Me.TableAdapterManager.UsrPrmissTableAdapter = Nothing
        Me.TableAdapterManager.VoucherNamesTBLTableAdapter = Nothing
        Me.TableAdapterManager.VoucherSettingTBLTableAdapter = Nothing
        '
        'StockLocationHeadBindingNavigator
        '
        Me.StockLocationHeadBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.StockLocationHeadBindingNavigator.BindingSource = Me.StockLocationHeadBindingSource
        Me.StockLocationHeadBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.StockLocationHeadBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.StockLocationHeadBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.StockLocationHeadBindingNavigatorSaveItem})
        Me.StockLocationHeadBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.StockLocationHeadBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.StockLocationHeadBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.StockLocationHeadBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.StockLocationHeadBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.StockLocationHeadBindingNavigator.Name = "StockLocationHeadBindingNavigator"
        Me.StockLocationHeadBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.StockLocationHeadBindingNavigator.Size = New System.Drawing.Size(800, 25)
        Me.StockLocationHeadBindingNavigator.TabIndex = 0
        Me.StockLocationHeadBindingNavigator.Text = "BindingNavigator1"
        Me.StockLocationHeadBindingNavigator.Visible = False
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
        'StockLocationHeadBindingNavigatorSaveItem
        '
        Me.StockLocationHeadBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.StockLocationHeadBindingNavigatorSaveItem.Image = CType(resources.GetObject("StockLocationHeadBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.StockLocationHeadBindingNavigatorSaveItem.Name = "StockLocationHeadBindingNavigatorSaveItem"
        Me.StockLocationHeadBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.StockLocationHeadBindingNavigatorSaveItem.Text = "Save Data"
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
        Me.SaveBtn2.Location = New System.Drawing.Point(245, 79)
        Me.SaveBtn2.Name = "SaveBtn2"
        Me.SaveBtn2.Size = New System.Drawing.Size(128, 20)
        Me.SaveBtn2.TabIndex = 26
        Me.SaveBtn2.Text = "Save"
        Me.SaveBtn2.UseVisualStyleBackColor = False
        '
        'BranchTxt
        '
        Me.BranchTxt.Location = New System.Drawing.Point(112, 51)
        Me.BranchTxt.Name = "BranchTxt"
        Me.BranchTxt.Size = New System.Drawing.Size(261, 20)
        Me.BranchTxt.TabIndex = 25
        '
        'StockLocationHeadBindingSource1
        '
        Me.StockLocationHeadBindingSource1.DataMember = "StockLocationHead"
        Me.StockLocationHeadBindingSource1.DataSource = Me.DordaFenDBDataSet
        '
        'StockLocBranchTextBox
        '
        Me.StockLocBranchTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StockLocationHeadBindingSource, "StockLocBranch", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.StockLocBranchTextBox.Location = New System.Drawing.Point(622, 299)
        Me.StockLocBranchTextBox.Name = "StockLocBranchTextBox"
        Me.StockLocBranchTextBox.Size = New System.Drawing.Size(100, 20)
        Me.StockLocBranchTextBox.TabIndex = 27
        '
        'StockLocationNameTextBox
        '
        Me.StockLocationNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StockLocationHeadBindingSource, "StockLocationName", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.StockLocationNameTextBox.Location = New System.Drawing.Point(622, 325)
        Me.StockLocationNameTextBox.Name = "StockLocationNameTextBox"
        Me.StockLocationNameTextBox.Size = New System.Drawing.Size(100, 20)
        Me.StockLocationNameTextBox.TabIndex = 28
        '
        'StockLocationNameTextBox1
        '
        Me.StockLocationNameTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StockLocationHeadBindingSource1, "StockLocationName", True))
        Me.StockLocationNameTextBox1.Location = New System.Drawing.Point(645, 206)
        Me.StockLocationNameTextBox1.Name = "StockLocationNameTextBox1"
        Me.StockLocationNameTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.StockLocationNameTextBox1.TabIndex = 29
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape2.BorderColor = System.Drawing.Color.Teal
        Me.RectangleShape2.BorderWidth = 6
        Me.RectangleShape2.Location = New System.Drawing.Point(527, 61)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(247, 75)
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(383, 113)
        Me.ShapeContainer1.TabIndex = 336
        Me.ShapeContainer1.TabStop = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Teal
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(12, 51)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(100, 20)
        Me.Button1.TabIndex = 337
        Me.Button1.Text = "Stock Location"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.UseVisualStyleBackColor = False
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.perdeltxt)
        Me.GroupBox4.Controls.Add(Me.peredittxt)
        Me.GroupBox4.Controls.Add(Me.pernewtxt)
        Me.GroupBox4.Controls.Add(Me.perviewtxt)
        Me.GroupBox4.Enabled = False
        Me.GroupBox4.Location = New System.Drawing.Point(543, 12)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(74, 16)
        Me.GroupBox4.TabIndex = 348
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Permissions"
        '
        'perdeltxt
        '
        Me.perdeltxt.Location = New System.Drawing.Point(188, 19)
        Me.perdeltxt.Name = "perdeltxt"
        Me.perdeltxt.Size = New System.Drawing.Size(50, 20)
        Me.perdeltxt.TabIndex = 345
        '
        'peredittxt
        '
        Me.peredittxt.Location = New System.Drawing.Point(132, 19)
        Me.peredittxt.Name = "peredittxt"
        Me.peredittxt.Size = New System.Drawing.Size(50, 20)
        Me.peredittxt.TabIndex = 344
        '
        'pernewtxt
        '
        Me.pernewtxt.Location = New System.Drawing.Point(73, 19)
        Me.pernewtxt.Name = "pernewtxt"
        Me.pernewtxt.Size = New System.Drawing.Size(50, 20)
        Me.pernewtxt.TabIndex = 343
        '
        'perviewtxt
        '
        Me.perviewtxt.Location = New System.Drawing.Point(17, 19)
        Me.perviewtxt.Name = "perviewtxt"
        Me.perviewtxt.Size = New System.Drawing.Size(50, 20)
        Me.perviewtxt.TabIndex = 342
        '
        'PermissionTimer
        '
        Me.PermissionTimer.Enabled = True
        Me.PermissionTimer.Interval = 500
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Teal
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(289, 0)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(94, 33)
        Me.Button2.TabIndex = 449
        Me.Button2.Text = "X"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'MoveLbl
        '
        Me.MoveLbl.BackColor = System.Drawing.Color.Teal
        Me.MoveLbl.Dock = System.Windows.Forms.DockStyle.Top
        Me.MoveLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MoveLbl.ForeColor = System.Drawing.Color.White
        Me.MoveLbl.Location = New System.Drawing.Point(0, 0)
        Me.MoveLbl.Name = "MoveLbl"
        Me.MoveLbl.Size = New System.Drawing.Size(383, 33)
        Me.MoveLbl.TabIndex = 450
        Me.MoveLbl.Text = " Stock Locations"
        Me.MoveLbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'StockLocationHeadFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(383, 113)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.MoveLbl)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(StockLocationNameLabel1)
        Me.Controls.Add(Me.StockLocationNameTextBox1)
        Me.Controls.Add(StockLocationNameLabel)
        Me.Controls.Add(Me.StockLocationNameTextBox)
        Me.Controls.Add(StockLocBranchLabel)
        Me.Controls.Add(Me.StockLocBranchTextBox)
        Me.Controls.Add(Me.SaveBtn2)
        Me.Controls.Add(Me.BranchTxt)
        Me.Controls.Add(Me.StockLocationHeadBindingNavigator)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "StockLocationHeadFrm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "StockLocationHeadFrm"
        Me.TopMost = True
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StockLocationHeadBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StockLocationHeadBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StockLocationHeadBindingNavigator.ResumeLayout(False)
        Me.StockLocationHeadBindingNavigator.PerformLayout()
        CType(Me.StockLocationHeadBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DordaFenDBDataSet As DordaFenDBDataSet
    Friend WithEvents StockLocationHeadBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents StockLocationHeadTableAdapter As DordaFen.DordaFenDBDataSetTableAdapters.StockLocationHeadTableAdapter
    Friend WithEvents TableAdapterManager As DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager
    Friend WithEvents StockLocationHeadBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents StockLocationHeadBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents SaveBtn2 As System.Windows.Forms.Button
    Friend WithEvents BranchTxt As System.Windows.Forms.TextBox
    Friend WithEvents StockLocationHeadBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents StockLocBranchTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StockLocationNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StockLocationNameTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents perdeltxt As System.Windows.Forms.TextBox
    Friend WithEvents peredittxt As System.Windows.Forms.TextBox
    Friend WithEvents pernewtxt As System.Windows.Forms.TextBox
    Friend WithEvents perviewtxt As System.Windows.Forms.TextBox
    Friend WithEvents PermissionTimer As System.Windows.Forms.Timer
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents MoveLbl As System.Windows.Forms.Label
End Class
