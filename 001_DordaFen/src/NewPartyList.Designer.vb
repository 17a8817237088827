<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class NewPartyList
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(disposing As Boolean)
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NewPartyList))
        Me.AD4 = New System.Windows.Forms.TextBox()
        Me.AD3 = New System.Windows.Forms.TextBox()
        Me.AD2 = New System.Windows.Forms.TextBox()
        Me.AD1 = New System.Windows.Forms.TextBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.MoveLbl = New System.Windows.Forms.Label()
        Me.Button27 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.MobNoTxt = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.LedNameTxt = New System.Windows.Forms.TextBox()
        Me.Address = New System.Windows.Forms.TextBox()
        Me.saveclose = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.TaxNoTxt = New System.Windows.Forms.TextBox()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.notesTxt = New System.Windows.Forms.TextBox()
        Me.DelvDatePic = New System.Windows.Forms.DateTimePicker()
        Me.SuspendLayout()
        '
        'AD4
        '
        Me.AD4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AD4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AD4.Location = New System.Drawing.Point(106, 199)
        Me.AD4.Name = "AD4"
        Me.AD4.Size = New System.Drawing.Size(405, 22)
        Me.AD4.TabIndex = 6
        '
        'AD3
        '
        Me.AD3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AD3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AD3.Location = New System.Drawing.Point(106, 178)
        Me.AD3.Name = "AD3"
        Me.AD3.Size = New System.Drawing.Size(405, 22)
        Me.AD3.TabIndex = 5
        '
        'AD2
        '
        Me.AD2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AD2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AD2.Location = New System.Drawing.Point(106, 157)
        Me.AD2.Name = "AD2"
        Me.AD2.Size = New System.Drawing.Size(405, 22)
        Me.AD2.TabIndex = 4
        '
        'AD1
        '
        Me.AD1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AD1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AD1.Location = New System.Drawing.Point(106, 136)
        Me.AD1.Name = "AD1"
        Me.AD1.Size = New System.Drawing.Size(405, 22)
        Me.AD1.TabIndex = 3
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
        Me.Button4.Location = New System.Drawing.Point(443, 0)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(86, 33)
        Me.Button4.TabIndex = 451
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
        Me.MoveLbl.Size = New System.Drawing.Size(528, 33)
        Me.MoveLbl.TabIndex = 455
        Me.MoveLbl.Text = "  New Walkin Customers"
        Me.MoveLbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.Button27.Location = New System.Drawing.Point(17, 136)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(89, 85)
        Me.Button27.TabIndex = 454
        Me.Button27.Text = "Address"
        Me.Button27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button27.UseVisualStyleBackColor = False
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
        Me.Button7.Location = New System.Drawing.Point(17, 49)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(89, 22)
        Me.Button7.TabIndex = 453
        Me.Button7.Text = "Mobile Number"
        Me.Button7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button7.UseVisualStyleBackColor = False
        '
        'MobNoTxt
        '
        Me.MobNoTxt.BackColor = System.Drawing.Color.Wheat
        Me.MobNoTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MobNoTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MobNoTxt.Location = New System.Drawing.Point(106, 49)
        Me.MobNoTxt.Name = "MobNoTxt"
        Me.MobNoTxt.Size = New System.Drawing.Size(405, 22)
        Me.MobNoTxt.TabIndex = 0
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
        Me.Button1.Location = New System.Drawing.Point(17, 77)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(89, 22)
        Me.Button1.TabIndex = 452
        Me.Button1.Text = "Name"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.UseVisualStyleBackColor = False
        '
        'LedNameTxt
        '
        Me.LedNameTxt.BackColor = System.Drawing.Color.Wheat
        Me.LedNameTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LedNameTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LedNameTxt.Location = New System.Drawing.Point(106, 77)
        Me.LedNameTxt.Name = "LedNameTxt"
        Me.LedNameTxt.Size = New System.Drawing.Size(405, 22)
        Me.LedNameTxt.TabIndex = 1
        '
        'Address
        '
        Me.Address.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Address.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Address.Location = New System.Drawing.Point(363, 322)
        Me.Address.Multiline = True
        Me.Address.Name = "Address"
        Me.Address.Size = New System.Drawing.Size(405, 98)
        Me.Address.TabIndex = 456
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
        Me.saveclose.Location = New System.Drawing.Point(366, 230)
        Me.saveclose.Name = "saveclose"
        Me.saveclose.Size = New System.Drawing.Size(145, 66)
        Me.saveclose.TabIndex = 7
        Me.saveclose.Text = "Save"
        Me.saveclose.UseVisualStyleBackColor = False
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
        Me.Button2.Location = New System.Drawing.Point(17, 105)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(89, 22)
        Me.Button2.TabIndex = 459
        Me.Button2.Text = "TAX No."
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.UseVisualStyleBackColor = False
        '
        'TaxNoTxt
        '
        Me.TaxNoTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TaxNoTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaxNoTxt.Location = New System.Drawing.Point(106, 105)
        Me.TaxNoTxt.Name = "TaxNoTxt"
        Me.TaxNoTxt.Size = New System.Drawing.Size(405, 22)
        Me.TaxNoTxt.TabIndex = 2
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape2.BorderColor = System.Drawing.Color.Teal
        Me.RectangleShape2.BorderWidth = 6
        Me.RectangleShape2.Location = New System.Drawing.Point(647, 199)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(81, 53)
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(528, 314)
        Me.ShapeContainer1.TabIndex = 460
        Me.ShapeContainer1.TabStop = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Teal
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(17, 231)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(89, 20)
        Me.Button3.TabIndex = 515
        Me.Button3.Text = "Delivery Date"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.Teal
        Me.Button5.FlatAppearance.BorderColor = System.Drawing.Color.Teal
        Me.Button5.FlatAppearance.BorderSize = 0
        Me.Button5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.ForeColor = System.Drawing.Color.White
        Me.Button5.Location = New System.Drawing.Point(17, 257)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(89, 39)
        Me.Button5.TabIndex = 514
        Me.Button5.Text = "Notes"
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button5.UseVisualStyleBackColor = False
        '
        'notesTxt
        '
        Me.notesTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.notesTxt.Location = New System.Drawing.Point(106, 257)
        Me.notesTxt.Multiline = True
        Me.notesTxt.Name = "notesTxt"
        Me.notesTxt.Size = New System.Drawing.Size(254, 39)
        Me.notesTxt.TabIndex = 513
        '
        'DelvDatePic
        '
        Me.DelvDatePic.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DelvDatePic.Location = New System.Drawing.Point(106, 231)
        Me.DelvDatePic.Name = "DelvDatePic"
        Me.DelvDatePic.Size = New System.Drawing.Size(254, 20)
        Me.DelvDatePic.TabIndex = 512
        '
        'NewPartyList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(528, 314)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.notesTxt)
        Me.Controls.Add(Me.DelvDatePic)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.TaxNoTxt)
        Me.Controls.Add(Me.saveclose)
        Me.Controls.Add(Me.Address)
        Me.Controls.Add(Me.AD4)
        Me.Controls.Add(Me.AD3)
        Me.Controls.Add(Me.AD2)
        Me.Controls.Add(Me.AD1)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.MoveLbl)
        Me.Controls.Add(Me.Button27)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.MobNoTxt)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.LedNameTxt)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "NewPartyList"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "NewPartyList"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents AD4 As TextBox
    Friend WithEvents AD3 As TextBox
    Friend WithEvents AD2 As TextBox
    Friend WithEvents AD1 As TextBox
    Friend WithEvents Button4 As Button
    Friend WithEvents MoveLbl As Label
    Friend WithEvents Button27 As Button
    Friend WithEvents Button7 As Button
    Friend WithEvents MobNoTxt As TextBox
    Friend WithEvents Button1 As Button
    Friend WithEvents LedNameTxt As TextBox
    Friend WithEvents Address As TextBox
    Friend WithEvents saveclose As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents TaxNoTxt As TextBox
    Friend WithEvents RectangleShape2 As PowerPacks.RectangleShape
    Friend WithEvents ShapeContainer1 As PowerPacks.ShapeContainer
    Friend WithEvents Button3 As Button
    Friend WithEvents Button5 As Button
    Friend WithEvents notesTxt As TextBox
    Friend WithEvents DelvDatePic As DateTimePicker
End Class
