<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ItemCodeAutoGenSettingsFrm
    Inherits System.Windows.Forms.Form

    'Form überschreibt den Löschvorgang der Klasse zum Bereinigen der Komponentenliste.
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

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ItemCodeAutoGenSettingsFrm))
        Me.Button4 = New System.Windows.Forms.Button()
        Me.DordaFenDBDataSet = New DordaFen.DordaFenDBDataSet()
        Me.SerialsTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SerialsTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.SerialsTBLTableAdapter()
        Me.TableAdapterManager = New DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager()
        Me.SerialsTBLBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.SerialsTBLBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.ItemCodeStatusComboBox = New System.Windows.Forms.ComboBox()
        Me.ItemCodePrefixTextBox = New System.Windows.Forms.TextBox()
        Me.ItemCodeStartingTextBox = New System.Windows.Forms.TextBox()
        Me.SaveBtn2 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.ItemCodeAvoidSpecialCharComboBox = New System.Windows.Forms.ComboBox()
        Me.MoveLbl = New System.Windows.Forms.Label()
        Me.newpermission = New System.Windows.Forms.TextBox()
        Me.PermissionTimer = New System.Windows.Forms.Timer(Me.components)
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SerialsTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SerialsTBLBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SerialsTBLBindingNavigator.SuspendLayout()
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
        Me.Button4.Location = New System.Drawing.Point(244, 0)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(85, 33)
        Me.Button4.TabIndex = 41
        Me.Button4.Text = "X"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'DordaFenDBDataSet
        '
        Me.DordaFenDBDataSet.DataSetName = "DordaFenDBDataSet"
        Me.DordaFenDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SerialsTBLBindingSource
        '
        Me.SerialsTBLBindingSource.DataMember = "SerialsTBL"
        Me.SerialsTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'SerialsTBLTableAdapter
        '
        Me.SerialsTBLTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.SerialsTBLTableAdapter = Me.SerialsTBLTableAdapter
        Me.TableAdapterManager.SMSSettingsTBLTableAdapter = Nothing
        Me.TableAdapterManager.SMSStoreTBLTableAdapter = Nothing
        Me.TableAdapterManager.SMSTemplateTBLTableAdapter = Nothing
        Me.TableAdapterManager.StateListTBLTableAdapter = Nothing
        Me.TableAdapterManager.StockLocationHeadTableAdapter = Nothing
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
        'SerialsTBLBindingNavigator
        '
        Me.SerialsTBLBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.SerialsTBLBindingNavigator.BindingSource = Me.SerialsTBLBindingSource
        Me.SerialsTBLBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.SerialsTBLBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.SerialsTBLBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.SerialsTBLBindingNavigatorSaveItem})
        Me.SerialsTBLBindingNavigator.Location = New System.Drawing.Point(0, 45)
        Me.SerialsTBLBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.SerialsTBLBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.SerialsTBLBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.SerialsTBLBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.SerialsTBLBindingNavigator.Name = "SerialsTBLBindingNavigator"
        Me.SerialsTBLBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.SerialsTBLBindingNavigator.Size = New System.Drawing.Size(800, 25)
        Me.SerialsTBLBindingNavigator.TabIndex = 401
        Me.SerialsTBLBindingNavigator.Text = "BindingNavigator1"
        Me.SerialsTBLBindingNavigator.Visible = False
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
        'SerialsTBLBindingNavigatorSaveItem
        '
        Me.SerialsTBLBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.SerialsTBLBindingNavigatorSaveItem.Image = CType(resources.GetObject("SerialsTBLBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.SerialsTBLBindingNavigatorSaveItem.Name = "SerialsTBLBindingNavigatorSaveItem"
        Me.SerialsTBLBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.SerialsTBLBindingNavigatorSaveItem.Text = "Save Data"
        '
        'ItemCodeStatusComboBox
        '
        Me.ItemCodeStatusComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SerialsTBLBindingSource, "ItemCodeStatus", True))
        Me.ItemCodeStatusComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ItemCodeStatusComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.ItemCodeStatusComboBox.FormattingEnabled = True
        Me.ItemCodeStatusComboBox.Items.AddRange(New Object() {"Disable", "Enable"})
        Me.ItemCodeStatusComboBox.Location = New System.Drawing.Point(142, 104)
        Me.ItemCodeStatusComboBox.Name = "ItemCodeStatusComboBox"
        Me.ItemCodeStatusComboBox.Size = New System.Drawing.Size(173, 24)
        Me.ItemCodeStatusComboBox.TabIndex = 0
        '
        'ItemCodePrefixTextBox
        '
        Me.ItemCodePrefixTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ItemCodePrefixTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SerialsTBLBindingSource, "ItemCodePrefix", True))
        Me.ItemCodePrefixTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.ItemCodePrefixTextBox.Location = New System.Drawing.Point(142, 138)
        Me.ItemCodePrefixTextBox.Name = "ItemCodePrefixTextBox"
        Me.ItemCodePrefixTextBox.Size = New System.Drawing.Size(173, 22)
        Me.ItemCodePrefixTextBox.TabIndex = 1
        '
        'ItemCodeStartingTextBox
        '
        Me.ItemCodeStartingTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ItemCodeStartingTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SerialsTBLBindingSource, "ItemCodeStarting", True))
        Me.ItemCodeStartingTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.ItemCodeStartingTextBox.Location = New System.Drawing.Point(142, 170)
        Me.ItemCodeStartingTextBox.Name = "ItemCodeStartingTextBox"
        Me.ItemCodeStartingTextBox.Size = New System.Drawing.Size(173, 22)
        Me.ItemCodeStartingTextBox.TabIndex = 2
        '
        'SaveBtn2
        '
        Me.SaveBtn2.BackColor = System.Drawing.Color.Teal
        Me.SaveBtn2.FlatAppearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.SaveBtn2.FlatAppearance.BorderSize = 0
        Me.SaveBtn2.FlatAppearance.CheckedBackColor = System.Drawing.Color.DarkSlateGray
        Me.SaveBtn2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkSlateGray
        Me.SaveBtn2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkSlateGray
        Me.SaveBtn2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SaveBtn2.ForeColor = System.Drawing.Color.White
        Me.SaveBtn2.Location = New System.Drawing.Point(14, 209)
        Me.SaveBtn2.Name = "SaveBtn2"
        Me.SaveBtn2.Size = New System.Drawing.Size(301, 29)
        Me.SaveBtn2.TabIndex = 3
        Me.SaveBtn2.Text = "Save"
        Me.SaveBtn2.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.Teal
        Me.Button6.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Button6.FlatAppearance.BorderSize = 0
        Me.Button6.FlatAppearance.CheckedBackColor = System.Drawing.Color.Teal
        Me.Button6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.ForeColor = System.Drawing.Color.White
        Me.Button6.Location = New System.Drawing.Point(14, 104)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(128, 24)
        Me.Button6.TabIndex = 406
        Me.Button6.Text = "Auto Generate Code"
        Me.Button6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Teal
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatAppearance.CheckedBackColor = System.Drawing.Color.Teal
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(14, 138)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(128, 22)
        Me.Button1.TabIndex = 407
        Me.Button1.Text = "Prefix"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Teal
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatAppearance.CheckedBackColor = System.Drawing.Color.Teal
        Me.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(14, 170)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(128, 22)
        Me.Button2.TabIndex = 408
        Me.Button2.Text = "Starting Serial"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.UseVisualStyleBackColor = False
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape2.BorderColor = System.Drawing.Color.Teal
        Me.RectangleShape2.BorderWidth = 6
        Me.RectangleShape2.Location = New System.Drawing.Point(474, 120)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(57, 17)
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(329, 254)
        Me.ShapeContainer1.TabIndex = 409
        Me.ShapeContainer1.TabStop = False
        '
        'ItemCodeAvoidSpecialCharComboBox
        '
        Me.ItemCodeAvoidSpecialCharComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SerialsTBLBindingSource, "ItemCodeAvoidSpecialChar", True))
        Me.ItemCodeAvoidSpecialCharComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ItemCodeAvoidSpecialCharComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.ItemCodeAvoidSpecialCharComboBox.FormattingEnabled = True
        Me.ItemCodeAvoidSpecialCharComboBox.Items.AddRange(New Object() {"Reject Special Characters", "Allow Special Characters"})
        Me.ItemCodeAvoidSpecialCharComboBox.Location = New System.Drawing.Point(14, 51)
        Me.ItemCodeAvoidSpecialCharComboBox.Name = "ItemCodeAvoidSpecialCharComboBox"
        Me.ItemCodeAvoidSpecialCharComboBox.Size = New System.Drawing.Size(301, 24)
        Me.ItemCodeAvoidSpecialCharComboBox.TabIndex = 1
        '
        'MoveLbl
        '
        Me.MoveLbl.BackColor = System.Drawing.Color.Teal
        Me.MoveLbl.Dock = System.Windows.Forms.DockStyle.Top
        Me.MoveLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MoveLbl.ForeColor = System.Drawing.Color.White
        Me.MoveLbl.Location = New System.Drawing.Point(0, 0)
        Me.MoveLbl.Name = "MoveLbl"
        Me.MoveLbl.Size = New System.Drawing.Size(329, 33)
        Me.MoveLbl.TabIndex = 410
        Me.MoveLbl.Text = "Item Code Settings"
        Me.MoveLbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'newpermission
        '
        Me.newpermission.Location = New System.Drawing.Point(422, 172)
        Me.newpermission.Name = "newpermission"
        Me.newpermission.Size = New System.Drawing.Size(100, 20)
        Me.newpermission.TabIndex = 420
        '
        'PermissionTimer
        '
        Me.PermissionTimer.Enabled = True
        Me.PermissionTimer.Interval = 500
        '
        'ItemCodeAutoGenSettingsFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(329, 254)
        Me.Controls.Add(Me.newpermission)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.ItemCodeAvoidSpecialCharComboBox)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.SaveBtn2)
        Me.Controls.Add(Me.ItemCodeStartingTextBox)
        Me.Controls.Add(Me.ItemCodePrefixTextBox)
        Me.Controls.Add(Me.ItemCodeStatusComboBox)
        Me.Controls.Add(Me.MoveLbl)
        Me.Controls.Add(Me.SerialsTBLBindingNavigator)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "ItemCodeAutoGenSettingsFrm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ItemCodeAutoGenSettingsFrm"
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SerialsTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SerialsTBLBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SerialsTBLBindingNavigator.ResumeLayout(False)
        Me.SerialsTBLBindingNavigator.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Button4 As Button
    Friend WithEvents DordaFenDBDataSet As DordaFenDBDataSet
    Friend WithEvents SerialsTBLBindingSource As BindingSource
    Friend WithEvents SerialsTBLTableAdapter As DordaFenDBDataSetTableAdapters.SerialsTBLTableAdapter
    Friend WithEvents TableAdapterManager As DordaFenDBDataSetTableAdapters.TableAdapterManager
    Friend WithEvents SerialsTBLBindingNavigator As BindingNavigator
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
    Friend WithEvents SerialsTBLBindingNavigatorSaveItem As ToolStripButton
    Friend WithEvents ItemCodeStatusComboBox As ComboBox
    Friend WithEvents ItemCodePrefixTextBox As TextBox
    Friend WithEvents ItemCodeStartingTextBox As TextBox
    Friend WithEvents SaveBtn2 As Button
    Friend WithEvents Button6 As Button
    Friend WithEvents Button1 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents ItemCodeAvoidSpecialCharComboBox As ComboBox
    Friend WithEvents MoveLbl As Label
    Friend WithEvents newpermission As TextBox
    Friend WithEvents PermissionTimer As Timer
End Class
