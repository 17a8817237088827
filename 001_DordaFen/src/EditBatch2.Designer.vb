<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class EditBatch2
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

        Me.Button4 = New System.Windows.Forms.Button()
        Me.MoveLbl = New System.Windows.Forms.Label()
        Me.Caption1Btn = New System.Windows.Forms.Button()
        Me.BatchTxt = New System.Windows.Forms.TextBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Caption2Btn = New System.Windows.Forms.Button()
        Me.ProductPicker = New System.Windows.Forms.DateTimePicker()
        Me.Caption3Btn = New System.Windows.Forms.Button()
        Me.ExpiryDatePick = New System.Windows.Forms.DateTimePicker()
        Me.Caption4Btn = New System.Windows.Forms.Button()
        Me.BatchCost = New System.Windows.Forms.TextBox()
        Me.Caption5Btn = New System.Windows.Forms.Button()
        Me.BatchRetail = New System.Windows.Forms.TextBox()
        Me.Caption6Btn = New System.Windows.Forms.Button()
        Me.BatchWholesale = New System.Windows.Forms.TextBox()
        Me.Caption7Btn = New System.Windows.Forms.Button()
        Me.BatchMRP = New System.Windows.Forms.TextBox()
        Me.Caption8Btn = New System.Windows.Forms.Button()
        Me.SectionTxt = New System.Windows.Forms.TextBox()
        Me.oldbatch = New System.Windows.Forms.TextBox()
        Me.SaveAndClose = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Teal
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(370, 0)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(86, 33)
        Me.Button4.TabIndex = 121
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
        Me.MoveLbl.Size = New System.Drawing.Size(455, 33)
        Me.MoveLbl.TabIndex = 99
        Me.MoveLbl.Text = "  Edit Batch"
        Me.MoveLbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Caption1Btn
        '
        Me.Caption1Btn.BackColor = System.Drawing.Color.Teal
        Me.Caption1Btn.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Caption1Btn.FlatAppearance.BorderSize = 0
        Me.Caption1Btn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Caption1Btn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Caption1Btn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Caption1Btn.ForeColor = System.Drawing.Color.White
        Me.Caption1Btn.Location = New System.Drawing.Point(21, 52)
        Me.Caption1Btn.Name = "Caption1Btn"
        Me.Caption1Btn.Size = New System.Drawing.Size(110, 22)
        Me.Caption1Btn.TabIndex = 103
        Me.Caption1Btn.Text = "Batch Code"
        Me.Caption1Btn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Caption1Btn.UseVisualStyleBackColor = False
        '
        'BatchTxt
        '
        Me.BatchTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BatchTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.BatchTxt.Location = New System.Drawing.Point(131, 52)
        Me.BatchTxt.Name = "BatchTxt"
        Me.BatchTxt.Size = New System.Drawing.Size(301, 22)
        Me.BatchTxt.TabIndex = 0
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Checked = True
        Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1.Text = "Packing / Expiry Dates"
        Me.CheckBox1.Location = New System.Drawing.Point(21, 82)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(200, 17)
        Me.CheckBox1.TabIndex = 1
        '
        'Caption2Btn
        '
        Me.Caption2Btn.BackColor = System.Drawing.Color.Teal
        Me.Caption2Btn.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Caption2Btn.FlatAppearance.BorderSize = 0
        Me.Caption2Btn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Caption2Btn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Caption2Btn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Caption2Btn.ForeColor = System.Drawing.Color.White
        Me.Caption2Btn.Location = New System.Drawing.Point(21, 107)
        Me.Caption2Btn.Name = "Caption2Btn"
        Me.Caption2Btn.Size = New System.Drawing.Size(110, 22)
        Me.Caption2Btn.TabIndex = 106
        Me.Caption2Btn.Text = "Packing Date"
        Me.Caption2Btn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Caption2Btn.UseVisualStyleBackColor = False
        '
        'ProductPicker
        '
        Me.ProductPicker.CustomFormat = "dd/MM/yyyy"
        Me.ProductPicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.ProductPicker.Location = New System.Drawing.Point(131, 107)
        Me.ProductPicker.Name = "ProductPicker"
        Me.ProductPicker.Size = New System.Drawing.Size(301, 22)
        Me.ProductPicker.TabIndex = 2
        '
        'Caption3Btn
        '
        Me.Caption3Btn.BackColor = System.Drawing.Color.Teal
        Me.Caption3Btn.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Caption3Btn.FlatAppearance.BorderSize = 0
        Me.Caption3Btn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Caption3Btn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Caption3Btn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Caption3Btn.ForeColor = System.Drawing.Color.White
        Me.Caption3Btn.Location = New System.Drawing.Point(21, 137)
        Me.Caption3Btn.Name = "Caption3Btn"
        Me.Caption3Btn.Size = New System.Drawing.Size(110, 22)
        Me.Caption3Btn.TabIndex = 108
        Me.Caption3Btn.Text = "Expiry Date"
        Me.Caption3Btn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Caption3Btn.UseVisualStyleBackColor = False
        '
        'ExpiryDatePick
        '
        Me.ExpiryDatePick.CustomFormat = "dd/MM/yyyy"
        Me.ExpiryDatePick.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.ExpiryDatePick.Location = New System.Drawing.Point(131, 137)
        Me.ExpiryDatePick.Name = "ExpiryDatePick"
        Me.ExpiryDatePick.Size = New System.Drawing.Size(301, 22)
        Me.ExpiryDatePick.TabIndex = 3
        '
        'Caption4Btn
        '
        Me.Caption4Btn.BackColor = System.Drawing.Color.Teal
        Me.Caption4Btn.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Caption4Btn.FlatAppearance.BorderSize = 0
        Me.Caption4Btn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Caption4Btn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Caption4Btn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Caption4Btn.ForeColor = System.Drawing.Color.White
        Me.Caption4Btn.Location = New System.Drawing.Point(21, 167)
        Me.Caption4Btn.Name = "Caption4Btn"
        Me.Caption4Btn.Size = New System.Drawing.Size(110, 22)
        Me.Caption4Btn.TabIndex = 110
        Me.Caption4Btn.Text = "Cost"
        Me.Caption4Btn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Caption4Btn.UseVisualStyleBackColor = False
        '
        'BatchCost
        '
        Me.BatchCost.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BatchCost.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.BatchCost.Location = New System.Drawing.Point(131, 167)
        Me.BatchCost.Name = "BatchCost"
        Me.BatchCost.Size = New System.Drawing.Size(301, 22)
        Me.BatchCost.TabIndex = 4
        '
        'Caption5Btn
        '
        Me.Caption5Btn.BackColor = System.Drawing.Color.Teal
        Me.Caption5Btn.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Caption5Btn.FlatAppearance.BorderSize = 0
        Me.Caption5Btn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Caption5Btn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Caption5Btn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Caption5Btn.ForeColor = System.Drawing.Color.White
        Me.Caption5Btn.Location = New System.Drawing.Point(21, 197)
        Me.Caption5Btn.Name = "Caption5Btn"
        Me.Caption5Btn.Size = New System.Drawing.Size(110, 22)
        Me.Caption5Btn.TabIndex = 112
        Me.Caption5Btn.Text = "Retail"
        Me.Caption5Btn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Caption5Btn.UseVisualStyleBackColor = False
        '
        'BatchRetail
        '
        Me.BatchRetail.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BatchRetail.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.BatchRetail.Location = New System.Drawing.Point(131, 197)
        Me.BatchRetail.Name = "BatchRetail"
        Me.BatchRetail.Size = New System.Drawing.Size(301, 22)
        Me.BatchRetail.TabIndex = 5
        '
        'Caption6Btn
        '
        Me.Caption6Btn.BackColor = System.Drawing.Color.Teal
        Me.Caption6Btn.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Caption6Btn.FlatAppearance.BorderSize = 0
        Me.Caption6Btn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Caption6Btn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Caption6Btn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Caption6Btn.ForeColor = System.Drawing.Color.White
        Me.Caption6Btn.Location = New System.Drawing.Point(21, 227)
        Me.Caption6Btn.Name = "Caption6Btn"
        Me.Caption6Btn.Size = New System.Drawing.Size(110, 22)
        Me.Caption6Btn.TabIndex = 114
        Me.Caption6Btn.Text = "Wholesale"
        Me.Caption6Btn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Caption6Btn.UseVisualStyleBackColor = False
        '
        'BatchWholesale
        '
        Me.BatchWholesale.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BatchWholesale.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.BatchWholesale.Location = New System.Drawing.Point(131, 227)
        Me.BatchWholesale.Name = "BatchWholesale"
        Me.BatchWholesale.Size = New System.Drawing.Size(301, 22)
        Me.BatchWholesale.TabIndex = 6
        '
        'Caption7Btn
        '
        Me.Caption7Btn.BackColor = System.Drawing.Color.Teal
        Me.Caption7Btn.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Caption7Btn.FlatAppearance.BorderSize = 0
        Me.Caption7Btn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Caption7Btn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Caption7Btn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Caption7Btn.ForeColor = System.Drawing.Color.White
        Me.Caption7Btn.Location = New System.Drawing.Point(21, 257)
        Me.Caption7Btn.Name = "Caption7Btn"
        Me.Caption7Btn.Size = New System.Drawing.Size(110, 22)
        Me.Caption7Btn.TabIndex = 116
        Me.Caption7Btn.Text = "MRP"
        Me.Caption7Btn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Caption7Btn.UseVisualStyleBackColor = False
        '
        'BatchMRP
        '
        Me.BatchMRP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BatchMRP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.BatchMRP.Location = New System.Drawing.Point(131, 257)
        Me.BatchMRP.Name = "BatchMRP"
        Me.BatchMRP.Size = New System.Drawing.Size(301, 22)
        Me.BatchMRP.TabIndex = 7
        '
        'Caption8Btn
        '
        Me.Caption8Btn.BackColor = System.Drawing.Color.Teal
        Me.Caption8Btn.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Caption8Btn.FlatAppearance.BorderSize = 0
        Me.Caption8Btn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Caption8Btn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Caption8Btn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Caption8Btn.ForeColor = System.Drawing.Color.White
        Me.Caption8Btn.Location = New System.Drawing.Point(21, 287)
        Me.Caption8Btn.Name = "Caption8Btn"
        Me.Caption8Btn.Size = New System.Drawing.Size(110, 22)
        Me.Caption8Btn.TabIndex = 118
        Me.Caption8Btn.Text = "Section"
        Me.Caption8Btn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Caption8Btn.UseVisualStyleBackColor = False
        '
        'SectionTxt
        '
        Me.SectionTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SectionTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.SectionTxt.Location = New System.Drawing.Point(131, 287)
        Me.SectionTxt.Name = "SectionTxt"
        Me.SectionTxt.Size = New System.Drawing.Size(301, 22)
        Me.SectionTxt.TabIndex = 8
        '
        'oldbatch
        '
        Me.oldbatch.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.oldbatch.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.oldbatch.Location = New System.Drawing.Point(495, 317)
        Me.oldbatch.Name = "oldbatch"
        Me.oldbatch.Size = New System.Drawing.Size(411, 22)
        Me.oldbatch.TabIndex = 9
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
        Me.SaveAndClose.Location = New System.Drawing.Point(134, 325)
        Me.SaveAndClose.Name = "SaveAndClose"
        Me.SaveAndClose.Size = New System.Drawing.Size(186, 28)
        Me.SaveAndClose.TabIndex = 121
        Me.SaveAndClose.Text = "Update"
        Me.SaveAndClose.UseVisualStyleBackColor = False
        '
        'EditBatch2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(455, 369)
        Me.Controls.Add(Me.SaveAndClose)
        Me.Controls.Add(Me.oldbatch)
        Me.Controls.Add(Me.SectionTxt)
        Me.Controls.Add(Me.Caption8Btn)
        Me.Controls.Add(Me.BatchMRP)
        Me.Controls.Add(Me.Caption7Btn)
        Me.Controls.Add(Me.BatchWholesale)
        Me.Controls.Add(Me.Caption6Btn)
        Me.Controls.Add(Me.BatchRetail)
        Me.Controls.Add(Me.Caption5Btn)
        Me.Controls.Add(Me.BatchCost)
        Me.Controls.Add(Me.Caption4Btn)
        Me.Controls.Add(Me.ExpiryDatePick)
        Me.Controls.Add(Me.Caption3Btn)
        Me.Controls.Add(Me.ProductPicker)
        Me.Controls.Add(Me.Caption2Btn)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.BatchTxt)
        Me.Controls.Add(Me.Caption1Btn)
        Me.Controls.Add(Me.MoveLbl)
        Me.Controls.Add(Me.Button4)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "EditBatch2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "EditBatch2"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button4 As Button
    Friend WithEvents MoveLbl As Label
    Friend WithEvents Caption1Btn As Button
    Friend WithEvents BatchTxt As TextBox
    Friend WithEvents CheckBox1 As CheckBox
    Friend WithEvents Caption2Btn As Button
    Friend WithEvents ProductPicker As DateTimePicker
    Friend WithEvents Caption3Btn As Button
    Friend WithEvents ExpiryDatePick As DateTimePicker
    Friend WithEvents Caption4Btn As Button
    Friend WithEvents BatchCost As TextBox
    Friend WithEvents Caption5Btn As Button
    Friend WithEvents BatchRetail As TextBox
    Friend WithEvents Caption6Btn As Button
    Friend WithEvents BatchWholesale As TextBox
    Friend WithEvents Caption7Btn As Button
    Friend WithEvents BatchMRP As TextBox
    Friend WithEvents Caption8Btn As Button
    Friend WithEvents SectionTxt As TextBox
    Friend WithEvents oldbatch As TextBox
    Friend WithEvents SaveAndClose As Button
End Class
