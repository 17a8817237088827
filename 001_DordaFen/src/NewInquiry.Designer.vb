<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NewInquiry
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NewInquiry))
        Me.inqDate = New System.Windows.Forms.DateTimePicker()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.InqAgent = New System.Windows.Forms.TextBox()
        Me.InqEmployee = New System.Windows.Forms.ComboBox()
        Me.LedgerHeadTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DordaFenDBDataSet = New DordaFen.DordaFenDBDataSet()
        Me.LedgerHeadTblTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.LedgerHeadTblTableAdapter()
        Me.InqStatus = New System.Windows.Forms.ComboBox()
        Me.InquiryStatusTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InquiryStatusTblTableAdapter = New DordaFen.DordaFenDBDataSetTableAdapters.InquiryStatusTblTableAdapter()
        Me.Button31 = New System.Windows.Forms.Button()
        Me.inqEnquirer = New System.Windows.Forms.TextBox()
        Me.inqMobNo = New System.Windows.Forms.TextBox()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.MoveLbl = New System.Windows.Forms.Label()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.inqNotes = New System.Windows.Forms.TextBox()
        Me.SaveAndNew = New System.Windows.Forms.Button()
        Me.SaveBtn = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        CType(Me.LedgerHeadTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InquiryStatusTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'inqDate
        '
        Me.inqDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.inqDate.Location = New System.Drawing.Point(111, 177)
        Me.inqDate.Name = "inqDate"
        Me.inqDate.Size = New System.Drawing.Size(200, 20)
        Me.inqDate.TabIndex = 0
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Teal
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(16, 177)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(95, 20)
        Me.Button1.TabIndex = 364
        Me.Button1.Text = "Date"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Teal
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(16, 203)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(95, 20)
        Me.Button2.TabIndex = 365
        Me.Button2.Text = "Agent"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Teal
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(16, 256)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(95, 21)
        Me.Button3.TabIndex = 367
        Me.Button3.Text = "Status"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Teal
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(16, 229)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(95, 21)
        Me.Button4.TabIndex = 366
        Me.Button4.Text = "Employee"
        Me.Button4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.Teal
        Me.Button5.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button5.FlatAppearance.BorderSize = 0
        Me.Button5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.White
        Me.Button5.Location = New System.Drawing.Point(16, 309)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(95, 20)
        Me.Button5.TabIndex = 369
        Me.Button5.Text = "Mobile no"
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.Teal
        Me.Button6.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button6.FlatAppearance.BorderSize = 0
        Me.Button6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.ForeColor = System.Drawing.Color.White
        Me.Button6.Location = New System.Drawing.Point(16, 283)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(95, 20)
        Me.Button6.TabIndex = 368
        Me.Button6.Text = "Inquirer"
        Me.Button6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button6.UseVisualStyleBackColor = False
        '
        'InqAgent
        '
        Me.InqAgent.Location = New System.Drawing.Point(111, 203)
        Me.InqAgent.Name = "InqAgent"
        Me.InqAgent.Size = New System.Drawing.Size(200, 20)
        Me.InqAgent.TabIndex = 372
        '
        'InqEmployee
        '
        Me.InqEmployee.DataSource = Me.LedgerHeadTblBindingSource
        Me.InqEmployee.DisplayMember = "LedName"
        Me.InqEmployee.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.InqEmployee.FormattingEnabled = True
        Me.InqEmployee.Location = New System.Drawing.Point(111, 229)
        Me.InqEmployee.Name = "InqEmployee"
        Me.InqEmployee.Size = New System.Drawing.Size(200, 21)
        Me.InqEmployee.TabIndex = 373
        '
        'LedgerHeadTblBindingSource
        '
        Me.LedgerHeadTblBindingSource.DataMember = "LedgerHeadTbl"
        Me.LedgerHeadTblBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'DordaFenDBDataSet
        '
        Me.DordaFenDBDataSet.DataSetName = "DordaFenDBDataSet"
        Me.DordaFenDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LedgerHeadTblTableAdapter
        '
        Me.LedgerHeadTblTableAdapter.ClearBeforeFill = True
        '
        'InqStatus
        '
        Me.InqStatus.DataSource = Me.InquiryStatusTblBindingSource
        Me.InqStatus.DisplayMember = "inqTittle"
        Me.InqStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.InqStatus.FormattingEnabled = True
        Me.InqStatus.Location = New System.Drawing.Point(111, 256)
        Me.InqStatus.Name = "InqStatus"
        Me.InqStatus.Size = New System.Drawing.Size(161, 21)
        Me.InqStatus.TabIndex = 374
        '
        'InquiryStatusTblBindingSource
        '
        Me.InquiryStatusTblBindingSource.DataMember = "InquiryStatusTbl"
        Me.InquiryStatusTblBindingSource.DataSource = Me.DordaFenDBDataSet
        '
        'InquiryStatusTblTableAdapter
        '
        Me.InquiryStatusTblTableAdapter.ClearBeforeFill = True
        '
        'Button31
        '
        Me.Button31.BackColor = System.Drawing.Color.Teal
        Me.Button31.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button31.FlatAppearance.BorderSize = 0
        Me.Button31.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button31.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button31.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button31.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button31.ForeColor = System.Drawing.Color.White
        Me.Button31.Location = New System.Drawing.Point(272, 256)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(39, 21)
        Me.Button31.TabIndex = 415
        Me.Button31.Text = "New"
        Me.Button31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button31.UseVisualStyleBackColor = False
        '
        'inqEnquirer
        '
        Me.inqEnquirer.Location = New System.Drawing.Point(111, 283)
        Me.inqEnquirer.Name = "inqEnquirer"
        Me.inqEnquirer.Size = New System.Drawing.Size(200, 20)
        Me.inqEnquirer.TabIndex = 416
        '
        'inqMobNo
        '
        Me.inqMobNo.Location = New System.Drawing.Point(111, 309)
        Me.inqMobNo.Name = "inqMobNo"
        Me.inqMobNo.Size = New System.Drawing.Size(200, 20)
        Me.inqMobNo.TabIndex = 417
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.Teal
        Me.Button9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button9.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button9.FlatAppearance.BorderSize = 0
        Me.Button9.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.ForeColor = System.Drawing.Color.White
        Me.Button9.Location = New System.Drawing.Point(912, 0)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(79, 33)
        Me.Button9.TabIndex = 418
        Me.Button9.Text = "X"
        Me.Button9.UseVisualStyleBackColor = False
        '
        'MoveLbl
        '
        Me.MoveLbl.BackColor = System.Drawing.Color.Teal
        Me.MoveLbl.Dock = System.Windows.Forms.DockStyle.Top
        Me.MoveLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MoveLbl.ForeColor = System.Drawing.Color.White
        Me.MoveLbl.Location = New System.Drawing.Point(0, 0)
        Me.MoveLbl.Name = "MoveLbl"
        Me.MoveLbl.Size = New System.Drawing.Size(991, 33)
        Me.MoveLbl.TabIndex = 419
        Me.MoveLbl.Text = "  New inquiry"
        Me.MoveLbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape2.BorderColor = System.Drawing.Color.Teal
        Me.RectangleShape2.BorderWidth = 6
        Me.RectangleShape2.Location = New System.Drawing.Point(141, 101)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(49, 17)
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(991, 532)
        Me.ShapeContainer1.TabIndex = 420
        Me.ShapeContainer1.TabStop = False
        '
        'inqNotes
        '
        Me.inqNotes.BackColor = System.Drawing.SystemColors.Control
        Me.inqNotes.Location = New System.Drawing.Point(323, 63)
        Me.inqNotes.Multiline = True
        Me.inqNotes.Name = "inqNotes"
        Me.inqNotes.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.inqNotes.Size = New System.Drawing.Size(654, 423)
        Me.inqNotes.TabIndex = 421
        '
        'SaveAndNew
        '
        Me.SaveAndNew.BackColor = System.Drawing.Color.Teal
        Me.SaveAndNew.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.SaveAndNew.FlatAppearance.BorderSize = 0
        Me.SaveAndNew.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.SaveAndNew.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.SaveAndNew.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SaveAndNew.ForeColor = System.Drawing.Color.White
        Me.SaveAndNew.Location = New System.Drawing.Point(849, 492)
        Me.SaveAndNew.Name = "SaveAndNew"
        Me.SaveAndNew.Size = New System.Drawing.Size(128, 28)
        Me.SaveAndNew.TabIndex = 423
        Me.SaveAndNew.Text = "Save And Close"
        Me.SaveAndNew.UseVisualStyleBackColor = False
        '
        'SaveBtn
        '
        Me.SaveBtn.BackColor = System.Drawing.Color.Teal
        Me.SaveBtn.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.SaveBtn.FlatAppearance.BorderSize = 0
        Me.SaveBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.SaveBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.SaveBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SaveBtn.ForeColor = System.Drawing.Color.White
        Me.SaveBtn.Location = New System.Drawing.Point(720, 492)
        Me.SaveBtn.Name = "SaveBtn"
        Me.SaveBtn.Size = New System.Drawing.Size(128, 28)
        Me.SaveBtn.TabIndex = 422
        Me.SaveBtn.Text = "Save And New"
        Me.SaveBtn.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(320, 47)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(35, 13)
        Me.Label1.TabIndex = 424
        Me.Label1.Text = "Notes"
        '
        'NewInquiry
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(991, 532)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.SaveAndNew)
        Me.Controls.Add(Me.SaveBtn)
        Me.Controls.Add(Me.inqNotes)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.MoveLbl)
        Me.Controls.Add(Me.inqMobNo)
        Me.Controls.Add(Me.inqEnquirer)
        Me.Controls.Add(Me.Button31)
        Me.Controls.Add(Me.InqStatus)
        Me.Controls.Add(Me.InqEmployee)
        Me.Controls.Add(Me.InqAgent)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.inqDate)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "NewInquiry"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "NewInquiry"
        CType(Me.LedgerHeadTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DordaFenDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InquiryStatusTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents inqDate As DateTimePicker
    Friend WithEvents Button1 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents Button4 As Button
    Friend WithEvents Button5 As Button
    Friend WithEvents Button6 As Button
    Friend WithEvents InqAgent As TextBox
    Friend WithEvents InqEmployee As ComboBox
    Friend WithEvents DordaFenDBDataSet As DordaFenDBDataSet
    Friend WithEvents LedgerHeadTblBindingSource As BindingSource
    Friend WithEvents LedgerHeadTblTableAdapter As DordaFen.DordaFenDBDataSetTableAdapters.LedgerHeadTblTableAdapter
    Friend WithEvents InqStatus As ComboBox
    Friend WithEvents InquiryStatusTblBindingSource As BindingSource
    Friend WithEvents InquiryStatusTblTableAdapter As DordaFen.DordaFenDBDataSetTableAdapters.InquiryStatusTblTableAdapter
    Friend WithEvents Button31 As Button
    Friend WithEvents inqEnquirer As TextBox
    Friend WithEvents inqMobNo As TextBox
    Friend WithEvents Button9 As Button
    Friend WithEvents MoveLbl As Label
    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents inqNotes As TextBox
    Friend WithEvents SaveAndNew As Button
    Friend WithEvents SaveBtn As Button
    Friend WithEvents Label1 As Label
End Class
