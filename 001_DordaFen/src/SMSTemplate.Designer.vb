<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SMSTemplate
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
        Dim SMSTemplateIDLabel As System.Windows.Forms.Label
        Dim SMSTemplateLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SMSTemplate))
        Me.Button4 = New System.Windows.Forms.Button()
        Me.MoveLbl = New System.Windows.Forms.Label()
        Me.saveclose = New System.Windows.Forms.Button()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.DordaFenDBDataSet = New DordaFen.DordaFenDBDataSet()
        Me.SMSTemplateTBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SMSTemplateTBLTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.SMSTemplateTBLTableAdapter()
        Me.TableAdapterManager = New DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager()
        Me.SMSTemplateTBLBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.SMSTemplateTBLBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.SMSTemplateIDTextBox = New System.Windows.Forms.TextBox()
        Me.SMSTemplateTextBox = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        SMSTemplateIDLabel = New System.Windows.Forms.Label()
        SMSTemplateLabel = New System.Windows.Forms.Label()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SMSTemplateTBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SMSTemplateTBLBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SMSTemplateTBLBindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        'SMSTemplateIDLabel
        '
        SMSTemplateIDLabel.AutoSize = True
        SMSTemplateIDLabel.Location = New System.Drawing.Point(452, 234)
        SMSTemplateIDLabel.Name = "SMSTemplateIDLabel"
        SMSTemplateIDLabel.Size = New System.Drawing.Size(91, 13)
        SMSTemplateIDLabel.TabIndex = 0
        SMSTemplateIDLabel.Text = "SMSTemplate ID:"
        '
        'SMSTemplateLabel
        '
        SMSTemplateLabel.AutoSize = True
        SMSTemplateLabel.Location = New System.Drawing.Point(466, 260)
        SMSTemplateLabel.Name = "SMSTemplateLabel"
        SMSTemplateLabel.Size = New System.Drawing.Size(77, 13)
        SMSTemplateLabel.TabIndex = 2
        SMSTemplateLabel.Text = "SMSTemplate:"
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
        Me.Button4.Location = New System.Drawing.Point(203, 0)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(77, 33)
        Me.Button4.TabIndex = 447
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
        Me.MoveLbl.Size = New System.Drawing.Size(280, 33)
        Me.MoveLbl.TabIndex = 448
        Me.MoveLbl.Text = "  SMS Template"
        Me.MoveLbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.saveclose.Location = New System.Drawing.Point(155, 323)
        Me.saveclose.Name = "saveclose"
        Me.saveclose.Size = New System.Drawing.Size(113, 23)
        Me.saveclose.TabIndex = 449
        Me.saveclose.Text = "Save"
        Me.saveclose.UseVisualStyleBackColor = False
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape2.BorderColor = System.Drawing.Color.Teal
        Me.RectangleShape2.BorderWidth = 6
        Me.RectangleShape2.Location = New System.Drawing.Point(703, 322)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(25, 75)
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(280, 358)
        Me.ShapeContainer1.TabIndex = 450
        Me.ShapeContainer1.TabStop = False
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
        Me.Button1.Location = New System.Drawing.Point(12, 44)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(89, 20)
        Me.Button1.TabIndex = 451
        Me.Button1.Text = "Template ID"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.UseVisualStyleBackColor = False
        '
        'DordaFenDBDataSet
        '
        Me.DordaFenDBDataSet.DataSetName = "DordaFenDBDataSet"
        Me.DordaFenDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SMSTemplateTBLBindingSource
        '
        Me.SMSTemplateTBLBindingSource.DataMember = "SMSTemplateTBL"
        Me.SMSTemplateTBLBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'SMSTemplateTBLTableAdapter
        '
        Me.SMSTemplateTBLTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.SMSTemplateTBLTableAdapter = Me.SMSTemplateTBLTableAdapter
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
        Me.TableAdapterManager.VoucherSettingTBLTableAdapter = Nothing
        '
        'SMSTemplateTBLBindingNavigator
        '
        Me.SMSTemplateTBLBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.SMSTemplateTBLBindingNavigator.BindingSource = Me.SMSTemplateTBLBindingSource
        Me.SMSTemplateTBLBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.SMSTemplateTBLBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.SMSTemplateTBLBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.SMSTemplateTBLBindingNavigatorSaveItem})
        Me.SMSTemplateTBLBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.SMSTemplateTBLBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.SMSTemplateTBLBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.SMSTemplateTBLBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.SMSTemplateTBLBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.SMSTemplateTBLBindingNavigator.Name = "SMSTemplateTBLBindingNavigator"
        Me.SMSTemplateTBLBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.SMSTemplateTBLBindingNavigator.Size = New System.Drawing.Size(800, 25)
        Me.SMSTemplateTBLBindingNavigator.TabIndex = 452
        Me.SMSTemplateTBLBindingNavigator.Text = "BindingNavigator1"
        Me.SMSTemplateTBLBindingNavigator.Visible = False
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
        'SMSTemplateTBLBindingNavigatorSaveItem
        '
        Me.SMSTemplateTBLBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.SMSTemplateTBLBindingNavigatorSaveItem.Image = CType(resources.GetObject("SMSTemplateTBLBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.SMSTemplateTBLBindingNavigatorSaveItem.Name = "SMSTemplateTBLBindingNavigatorSaveItem"
        Me.SMSTemplateTBLBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.SMSTemplateTBLBindingNavigatorSaveItem.Text = "Save Data"
        '
        'SMSTemplateIDTextBox
        '
        Me.SMSTemplateIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SMSTemplateTBLBindingSource, "SMSTemplateID", True))
        Me.SMSTemplateIDTextBox.Location = New System.Drawing.Point(549, 231)
        Me.SMSTemplateIDTextBox.Name = "SMSTemplateIDTextBox"
        Me.SMSTemplateIDTextBox.Size = New System.Drawing.Size(100, 20)
        Me.SMSTemplateIDTextBox.TabIndex = 1
        '
        'SMSTemplateTextBox
        '
        Me.SMSTemplateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SMSTemplateTBLBindingSource, "SMSTemplate", True))
        Me.SMSTemplateTextBox.Location = New System.Drawing.Point(549, 257)
        Me.SMSTemplateTextBox.Multiline = True
        Me.SMSTemplateTextBox.Name = "SMSTemplateTextBox"
        Me.SMSTemplateTextBox.Size = New System.Drawing.Size(100, 20)
        Me.SMSTemplateTextBox.TabIndex = 3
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
        Me.Button2.Location = New System.Drawing.Point(12, 72)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(256, 22)
        Me.Button2.TabIndex = 453
        Me.Button2.Text = "SMS Text"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(101, 44)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(167, 20)
        Me.TextBox1.TabIndex = 454
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(12, 94)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(256, 223)
        Me.TextBox2.TabIndex = 455
        '
        'SMSTemplate
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(280, 358)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.MoveLbl)
        Me.Controls.Add(SMSTemplateLabel)
        Me.Controls.Add(Me.SMSTemplateTextBox)
        Me.Controls.Add(SMSTemplateIDLabel)
        Me.Controls.Add(Me.SMSTemplateIDTextBox)
        Me.Controls.Add(Me.saveclose)
        Me.Controls.Add(Me.SMSTemplateTBLBindingNavigator)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "SMSTemplate"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SMSTemplate"
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SMSTemplateTBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SMSTemplateTBLBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SMSTemplateTBLBindingNavigator.ResumeLayout(False)
        Me.SMSTemplateTBLBindingNavigator.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button4 As Button
    Friend WithEvents MoveLbl As Label
    Friend WithEvents saveclose As Button
    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents Button1 As Button
    Friend WithEvents DordaFenDBDataSet As DordaFen.DordaFenDBDataSet
    Friend WithEvents SMSTemplateTBLBindingSource As BindingSource
    Friend WithEvents SMSTemplateTBLTableAdapter As DordaFen.DordaFenDBDataSetTableAdapters.SMSTemplateTBLTableAdapter
    Friend WithEvents TableAdapterManager As DordaFen.DordaFenDBDataSetTableAdapters.TableAdapterManager
    Friend WithEvents SMSTemplateTBLBindingNavigator As BindingNavigator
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
    Friend WithEvents SMSTemplateTBLBindingNavigatorSaveItem As ToolStripButton
    Friend WithEvents SMSTemplateIDTextBox As TextBox
    Friend WithEvents SMSTemplateTextBox As TextBox
    Friend WithEvents Button2 As Button
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents TextBox2 As TextBox
End Class
