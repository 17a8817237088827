<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EditCategory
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
        Me.Button4 = New System.Windows.Forms.Button()
        Me.MoveLbl = New System.Windows.Forms.Label()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.SaveAndClose = New System.Windows.Forms.Button()
        Me.CategNamee = New System.Windows.Forms.TextBox()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.CategoryTemp = New System.Windows.Forms.TextBox()
        Me.TaxClassCmb = New System.Windows.Forms.ComboBox()
        Me.TaxHeadTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DordaFenDBDataSet = New DordaFen.DordaFenDBDataSet()
        Me.TaxHeadTblTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.TaxHeadTblTableAdapter()
        CType(Me.TaxHeadTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Button4.Location = New System.Drawing.Point(307, 0)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(91, 33)
        Me.Button4.TabIndex = 417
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
        Me.MoveLbl.Size = New System.Drawing.Size(398, 33)
        Me.MoveLbl.TabIndex = 419
        Me.MoveLbl.Text = "  Edit Category"
        Me.MoveLbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.Teal
        Me.Button7.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Button7.FlatAppearance.BorderSize = 0
        Me.Button7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.ForeColor = System.Drawing.Color.White
        Me.Button7.Location = New System.Drawing.Point(17, 78)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(115, 23)
        Me.Button7.TabIndex = 416
        Me.Button7.Text = "TaxClass / HSN"
        Me.Button7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Teal
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(17, 47)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(115, 22)
        Me.Button2.TabIndex = 415
        Me.Button2.Text = "Category"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.UseVisualStyleBackColor = False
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
        Me.SaveAndClose.Location = New System.Drawing.Point(103, 120)
        Me.SaveAndClose.Name = "SaveAndClose"
        Me.SaveAndClose.Size = New System.Drawing.Size(191, 28)
        Me.SaveAndClose.TabIndex = 414
        Me.SaveAndClose.Text = "Update"
        Me.SaveAndClose.UseVisualStyleBackColor = False
        '
        'CategNamee
        '
        Me.CategNamee.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CategNamee.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CategNamee.Location = New System.Drawing.Point(132, 47)
        Me.CategNamee.Name = "CategNamee"
        Me.CategNamee.Size = New System.Drawing.Size(248, 22)
        Me.CategNamee.TabIndex = 413
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape2.BorderColor = System.Drawing.Color.Teal
        Me.RectangleShape2.BorderWidth = 6
        Me.RectangleShape2.Location = New System.Drawing.Point(600, 295)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(57, 18)
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(398, 164)
        Me.ShapeContainer1.TabIndex = 420
        Me.ShapeContainer1.TabStop = False
        '
        'CategoryTemp
        '
        Me.CategoryTemp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CategoryTemp.Enabled = False
        Me.CategoryTemp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CategoryTemp.Location = New System.Drawing.Point(520, 125)
        Me.CategoryTemp.Name = "CategoryTemp"
        Me.CategoryTemp.Size = New System.Drawing.Size(248, 22)
        Me.CategoryTemp.TabIndex = 422
        '
        'TaxClassCmb
        '
        Me.TaxClassCmb.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.TaxClassCmb.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.TaxClassCmb.DataSource = Me.TaxHeadTblBindingSource
        Me.TaxClassCmb.DisplayMember = "TaxSpecifcID"
        Me.TaxClassCmb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaxClassCmb.FormattingEnabled = True
        Me.TaxClassCmb.Location = New System.Drawing.Point(132, 78)
        Me.TaxClassCmb.Name = "TaxClassCmb"
        Me.TaxClassCmb.Size = New System.Drawing.Size(248, 23)
        Me.TaxClassCmb.TabIndex = 423
        '
        'TaxHeadTblBindingSource
        '
        Me.TaxHeadTblBindingSource.DataMember = "TaxHeadTbl"
        Me.TaxHeadTblBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'DordaFenDBDataSet
        '
        Me.DordaFenDBDataSet.DataSetName = "DordaFenDBDataSet"
        Me.DordaFenDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TaxHeadTblTableAdapter
        '
        Me.TaxHeadTblTableAdapter.ClearBeforeFill = True
        '
        'EditCategory
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(398, 164)
        Me.Controls.Add(Me.TaxClassCmb)
        Me.Controls.Add(Me.CategoryTemp)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.MoveLbl)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.SaveAndClose)
        Me.Controls.Add(Me.CategNamee)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "EditCategory"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "EditCategory"
        CType(Me.TaxHeadTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button4 As Button
    Friend WithEvents MoveLbl As Label
    Friend WithEvents Button7 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents SaveAndClose As Button
    Friend WithEvents CategNamee As TextBox
    Friend WithEvents RectangleShape2 As PowerPacks.RectangleShape
    Friend WithEvents ShapeContainer1 As PowerPacks.ShapeContainer
    Friend WithEvents CategoryTemp As TextBox
    Friend WithEvents TaxClassCmb As ComboBox
    Friend WithEvents DordaFenDBDataSet As DordaFenDBDataSet
    Friend WithEvents TaxHeadTblBindingSource As BindingSource
    Friend WithEvents TaxHeadTblTableAdapter As DordaFenDBDataSetTableAdapters.TaxHeadTblTableAdapter
End Class
