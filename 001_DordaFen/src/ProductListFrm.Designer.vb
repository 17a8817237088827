<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ProductListFrm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.MoveLbl = New System.Windows.Forms.Label()
        Me.ItemSearchModeComboBox = New System.Windows.Forms.ComboBox()
        Me.SearchText2 = New System.Windows.Forms.TextBox()
        Me.NewBtn = New System.Windows.Forms.Button()
        Me.EditBtn = New System.Windows.Forms.Button()
        Me.TrackingBtn = New System.Windows.Forms.Button()
        Me.BranchStockBtn = New System.Windows.Forms.Button()
        Me.LocationStockBtn = New System.Windows.Forms.Button()
        Me.PictureBtn = New System.Windows.Forms.Button()
        Me.ItemHeadTblDataGridView = New System.Windows.Forms.DataGridView()
        Me.ItemCodeColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemNameColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemBarcodeColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemNameOthLangColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemDescriptionColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemCategoryColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemUnitColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemSaleRateColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemHeadTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DordaFenDBDataSet = New DordaFen.DordaFenDBDataSet()
        Me.ItemHeadTblTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.ItemHeadTblTableAdapter()
        Me.UnitConvertionHeadBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UnitConvertionHeadTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.UnitConvertionHeadTableAdapter()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.AddType = New System.Windows.Forms.TextBox()
        CType(Me.ItemHeadTblDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemHeadTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UnitConvertionHeadBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button4
        '
        Me.Button4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button4.BackColor = System.Drawing.Color.Teal
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(915, 0)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(86, 33)
        Me.Button4.TabIndex = 20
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
        Me.MoveLbl.Size = New System.Drawing.Size(1000, 33)
        Me.MoveLbl.TabIndex = 21
        Me.MoveLbl.Text = "  Items / Products"
        Me.MoveLbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ItemSearchModeComboBox
        '
        Me.ItemSearchModeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ItemSearchModeComboBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ItemSearchModeComboBox.FormattingEnabled = True
        Me.ItemSearchModeComboBox.Items.AddRange(New Object() {"Item Name Search", "Item Code Search", "Barcode Scan", "Def Language Search", "Description Search"})
        Me.ItemSearchModeComboBox.Location = New System.Drawing.Point(12, 45)
        Me.ItemSearchModeComboBox.Name = "ItemSearchModeComboBox"
        Me.ItemSearchModeComboBox.Size = New System.Drawing.Size(150, 21)
        Me.ItemSearchModeComboBox.TabIndex = 1
        '
        'SearchText2
        '
        Me.SearchText2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SearchText2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.SearchText2.Location = New System.Drawing.Point(168, 44)
        Me.SearchText2.Name = "SearchText2"
        Me.SearchText2.Size = New System.Drawing.Size(154, 22)
        Me.SearchText2.TabIndex = 0
        '
        'PictureBtn
        '
        Me.PictureBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBtn.BackColor = System.Drawing.Color.Teal
        Me.PictureBtn.FlatAppearance.BorderSize = 0
        Me.PictureBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.PictureBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.PictureBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PictureBtn.ForeColor = System.Drawing.Color.White
        Me.PictureBtn.Location = New System.Drawing.Point(882, 42)
        Me.PictureBtn.Name = "PictureBtn"
        Me.PictureBtn.Size = New System.Drawing.Size(106, 26)
        Me.PictureBtn.TabIndex = 7
        Me.PictureBtn.Text = "Picture"
        Me.PictureBtn.UseVisualStyleBackColor = False
        '
        'LocationStockBtn
        '
        Me.LocationStockBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LocationStockBtn.BackColor = System.Drawing.Color.Teal
        Me.LocationStockBtn.FlatAppearance.BorderSize = 0
        Me.LocationStockBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.LocationStockBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.LocationStockBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LocationStockBtn.ForeColor = System.Drawing.Color.White
        Me.LocationStockBtn.Location = New System.Drawing.Point(772, 42)
        Me.LocationStockBtn.Name = "LocationStockBtn"
        Me.LocationStockBtn.Size = New System.Drawing.Size(106, 26)
        Me.LocationStockBtn.TabIndex = 6
        Me.LocationStockBtn.Text = "Location Stock"
        Me.LocationStockBtn.UseVisualStyleBackColor = False
        '
        'BranchStockBtn
        '
        Me.BranchStockBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BranchStockBtn.BackColor = System.Drawing.Color.Teal
        Me.BranchStockBtn.FlatAppearance.BorderSize = 0
        Me.BranchStockBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.BranchStockBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.BranchStockBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BranchStockBtn.ForeColor = System.Drawing.Color.White
        Me.BranchStockBtn.Location = New System.Drawing.Point(662, 42)
        Me.BranchStockBtn.Name = "BranchStockBtn"
        Me.BranchStockBtn.Size = New System.Drawing.Size(106, 26)
        Me.BranchStockBtn.TabIndex = 5
        Me.BranchStockBtn.Text = "Branch Stock"
        Me.BranchStockBtn.UseVisualStyleBackColor = False
        '
        'TrackingBtn
        '
        Me.TrackingBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TrackingBtn.BackColor = System.Drawing.Color.Teal
        Me.TrackingBtn.FlatAppearance.BorderSize = 0
        Me.TrackingBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.TrackingBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.TrackingBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TrackingBtn.ForeColor = System.Drawing.Color.White
        Me.TrackingBtn.Location = New System.Drawing.Point(552, 42)
        Me.TrackingBtn.Name = "TrackingBtn"
        Me.TrackingBtn.Size = New System.Drawing.Size(106, 26)
        Me.TrackingBtn.TabIndex = 4
        Me.TrackingBtn.Text = "Tracking"
        Me.TrackingBtn.UseVisualStyleBackColor = False
        '
        'NewBtn
        '
        Me.NewBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NewBtn.BackColor = System.Drawing.Color.Teal
        Me.NewBtn.FlatAppearance.BorderSize = 0
        Me.NewBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.NewBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.NewBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.NewBtn.ForeColor = System.Drawing.Color.White
        Me.NewBtn.Location = New System.Drawing.Point(332, 42)
        Me.NewBtn.Name = "NewBtn"
        Me.NewBtn.Size = New System.Drawing.Size(106, 26)
        Me.NewBtn.TabIndex = 3
        Me.NewBtn.Text = "New Item"
        Me.NewBtn.UseVisualStyleBackColor = False
        '
        'EditBtn
        '
        Me.EditBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EditBtn.BackColor = System.Drawing.Color.Teal
        Me.EditBtn.FlatAppearance.BorderSize = 0
        Me.EditBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.EditBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.EditBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.EditBtn.ForeColor = System.Drawing.Color.White
        Me.EditBtn.Location = New System.Drawing.Point(442, 42)
        Me.EditBtn.Name = "EditBtn"
        Me.EditBtn.Size = New System.Drawing.Size(106, 26)
        Me.EditBtn.TabIndex = 8
        Me.EditBtn.Text = "Edit Item"
        Me.EditBtn.UseVisualStyleBackColor = False
        '
        'ItemHeadTblDataGridView
        '
        Me.ItemHeadTblDataGridView.AllowUserToAddRows = False
        Me.ItemHeadTblDataGridView.AllowUserToDeleteRows = False
        Me.ItemHeadTblDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ItemHeadTblDataGridView.AutoGenerateColumns = False
        Me.ItemHeadTblDataGridView.BackgroundColor = System.Drawing.Color.Silver
        Me.ItemHeadTblDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ItemHeadTblDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ItemCodeColumn, Me.ItemNameColumn, Me.ItemBarcodeColumn, Me.ItemNameOthLangColumn, Me.ItemDescriptionColumn, Me.ItemCategoryColumn, Me.ItemUnitColumn, Me.ItemSaleRateColumn})
        Me.ItemHeadTblDataGridView.DataSource = Me.ItemHeadTblBindingSource
        Me.ItemHeadTblDataGridView.Location = New System.Drawing.Point(12, 76)
        Me.ItemHeadTblDataGridView.MultiSelect = False
        Me.ItemHeadTblDataGridView.Name = "ItemHeadTblDataGridView"
        Me.ItemHeadTblDataGridView.ReadOnly = True
        Me.ItemHeadTblDataGridView.RowHeadersVisible = False
        Me.ItemHeadTblDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ItemHeadTblDataGridView.Size = New System.Drawing.Size(976, 472)
        Me.ItemHeadTblDataGridView.TabIndex = 2
        '
        'ItemCodeColumn
        '
        Me.ItemCodeColumn.DataPropertyName = "ItemCode"
        Me.ItemCodeColumn.HeaderText = "Item Code"
        Me.ItemCodeColumn.Name = "ItemCodeColumn"
        Me.ItemCodeColumn.ReadOnly = True
        Me.ItemCodeColumn.Width = 90
        '
        'ItemNameColumn
        '
        Me.ItemNameColumn.DataPropertyName = "ItemName"
        Me.ItemNameColumn.HeaderText = "Item Name"
        Me.ItemNameColumn.Name = "ItemNameColumn"
        Me.ItemNameColumn.ReadOnly = True
        Me.ItemNameColumn.Width = 250
        '
        'ItemBarcodeColumn
        '
        Me.ItemBarcodeColumn.DataPropertyName = "ItemBarcode"
        Me.ItemBarcodeColumn.HeaderText = "Barcode"
        Me.ItemBarcodeColumn.Name = "ItemBarcodeColumn"
        Me.ItemBarcodeColumn.ReadOnly = True
        Me.ItemBarcodeColumn.Width = 110
        '
        'ItemNameOthLangColumn
        '
        Me.ItemNameOthLangColumn.DataPropertyName = "ItemNameOthLang"
        Me.ItemNameOthLangColumn.HeaderText = "Def Language"
        Me.ItemNameOthLangColumn.Name = "ItemNameOthLangColumn"
        Me.ItemNameOthLangColumn.ReadOnly = True
        Me.ItemNameOthLangColumn.Width = 160
        '
        'ItemDescriptionColumn
        '
        Me.ItemDescriptionColumn.DataPropertyName = "ItemDescription"
        Me.ItemDescriptionColumn.HeaderText = "Description"
        Me.ItemDescriptionColumn.Name = "ItemDescriptionColumn"
        Me.ItemDescriptionColumn.ReadOnly = True
        Me.ItemDescriptionColumn.Width = 160
        '
        'ItemCategoryColumn
        '
        Me.ItemCategoryColumn.DataPropertyName = "ItemCategory"
        Me.ItemCategoryColumn.HeaderText = "Category"
        Me.ItemCategoryColumn.Name = "ItemCategoryColumn"
        Me.ItemCategoryColumn.ReadOnly = True
        Me.ItemCategoryColumn.Width = 100
        '
        'ItemUnitColumn
        '
        Me.ItemUnitColumn.DataPropertyName = "ItemUnit"
        Me.ItemUnitColumn.HeaderText = "Unit"
        Me.ItemUnitColumn.Name = "ItemUnitColumn"
        Me.ItemUnitColumn.ReadOnly = True
        Me.ItemUnitColumn.Width = 70
        '
        'ItemSaleRateColumn
        '
        Me.ItemSaleRateColumn.DataPropertyName = "ItemSaleRate"
        Me.ItemSaleRateColumn.HeaderText = "Sales Rate"
        Me.ItemSaleRateColumn.Name = "ItemSaleRateColumn"
        Me.ItemSaleRateColumn.ReadOnly = True
        Me.ItemSaleRateColumn.Width = 90
        '
        'ItemHeadTblBindingSource
        '
        Me.ItemHeadTblBindingSource.DataMember = "ItemHeadTbl"
        Me.ItemHeadTblBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'DordaFenDBDataSet
        '
        Me.DordaFenDBDataSet.DataSetName = "DordaFenDBDataSet"
        Me.DordaFenDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ItemHeadTblTableAdapter
        '
        Me.ItemHeadTblTableAdapter.ClearBeforeFill = True
        '
        'UnitConvertionHeadBindingSource
        '
        Me.UnitConvertionHeadBindingSource.DataMember = "UnitConvertionHead"
        Me.UnitConvertionHeadBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'UnitConvertionHeadTableAdapter
        '
        Me.UnitConvertionHeadTableAdapter.ClearBeforeFill = True
        '
        'Timer2
        '
        Me.Timer2.Interval = 10
        '
        'AddType
        '
        Me.AddType.Location = New System.Drawing.Point(12, 548)
        Me.AddType.Name = "AddType"
        Me.AddType.Size = New System.Drawing.Size(100, 20)
        Me.AddType.TabIndex = 22
        Me.AddType.Visible = False
        '
        'ProductListFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1000, 560)
        Me.Controls.Add(Me.ItemHeadTblDataGridView)
        Me.Controls.Add(Me.NewBtn)
        Me.Controls.Add(Me.EditBtn)
        Me.Controls.Add(Me.TrackingBtn)
        Me.Controls.Add(Me.BranchStockBtn)
        Me.Controls.Add(Me.LocationStockBtn)
        Me.Controls.Add(Me.PictureBtn)
        Me.Controls.Add(Me.SearchText2)
        Me.Controls.Add(Me.ItemSearchModeComboBox)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.MoveLbl)
        Me.Controls.Add(Me.AddType)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "ProductListFrm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ProductListFrm"
        CType(Me.ItemHeadTblDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemHeadTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UnitConvertionHeadBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button4 As Button
    Friend WithEvents MoveLbl As Label
    Friend WithEvents ItemSearchModeComboBox As ComboBox
    Friend WithEvents SearchText2 As TextBox
    Friend WithEvents NewBtn As Button
    Friend WithEvents EditBtn As Button
    Friend WithEvents TrackingBtn As Button
    Friend WithEvents BranchStockBtn As Button
    Friend WithEvents LocationStockBtn As Button
    Friend WithEvents PictureBtn As Button
    Friend WithEvents ItemHeadTblDataGridView As DataGridView
    Friend WithEvents ItemCodeColumn As DataGridViewTextBoxColumn
    Friend WithEvents ItemNameColumn As DataGridViewTextBoxColumn
    Friend WithEvents ItemBarcodeColumn As DataGridViewTextBoxColumn
    Friend WithEvents ItemNameOthLangColumn As DataGridViewTextBoxColumn
    Friend WithEvents ItemDescriptionColumn As DataGridViewTextBoxColumn
    Friend WithEvents ItemCategoryColumn As DataGridViewTextBoxColumn
    Friend WithEvents ItemUnitColumn As DataGridViewTextBoxColumn
    Friend WithEvents ItemSaleRateColumn As DataGridViewTextBoxColumn
    Friend WithEvents ItemHeadTblBindingSource As BindingSource
    Friend WithEvents DordaFenDBDataSet As DordaFenDBDataSet
    Friend WithEvents ItemHeadTblTableAdapter As DordaFenDBDataSetTableAdapters.ItemHeadTblTableAdapter
    Friend WithEvents UnitConvertionHeadBindingSource As BindingSource
    Friend WithEvents UnitConvertionHeadTableAdapter As DordaFenDBDataSetTableAdapters.UnitConvertionHeadTableAdapter
    Friend WithEvents Timer2 As Timer
    Friend WithEvents AddType As TextBox
End Class
