<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class INVPrintSettingsFrm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(INVPrintSettingsFrm))
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.savebttn = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.PrintHeightTextBox = New System.Windows.Forms.TextBox()
        Me.PageSizeTemplateComboBox = New System.Windows.Forms.ComboBox()
        Me.PrintWidthTextBox = New System.Windows.Forms.TextBox()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.MoveLbl = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Teal
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(14, 115)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(79, 20)
        Me.Label8.TabIndex = 374
        Me.Label8.Text = "Height"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Teal
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(14, 90)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(79, 20)
        Me.Label7.TabIndex = 372
        Me.Label7.Text = "Width"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'savebttn
        '
        Me.savebttn.BackColor = System.Drawing.Color.Teal
        Me.savebttn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.savebttn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.savebttn.FlatAppearance.BorderSize = 0
        Me.savebttn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.savebttn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGoldenrod
        Me.savebttn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.savebttn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.savebttn.ForeColor = System.Drawing.Color.White
        Me.savebttn.Location = New System.Drawing.Point(257, 170)
        Me.savebttn.Name = "savebttn"
        Me.savebttn.Size = New System.Drawing.Size(132, 25)
        Me.savebttn.TabIndex = 375
        Me.savebttn.Text = "Save"
        Me.savebttn.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Teal
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(14, 64)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(79, 21)
        Me.Label6.TabIndex = 370
        Me.Label6.Text = "Page Size"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PrintHeightTextBox
        '
        Me.PrintHeightTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PrintHeightTextBox.Location = New System.Drawing.Point(93, 115)
        Me.PrintHeightTextBox.Name = "PrintHeightTextBox"
        Me.PrintHeightTextBox.Size = New System.Drawing.Size(296, 20)
        Me.PrintHeightTextBox.TabIndex = 373
        '
        'PageSizeTemplateComboBox
        '
        Me.PageSizeTemplateComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PageSizeTemplateComboBox.FormattingEnabled = True
        Me.PageSizeTemplateComboBox.Items.AddRange(New Object() {"A4", "A5", "Letter", "Custom", "ThermalRoll"})
        Me.PageSizeTemplateComboBox.Location = New System.Drawing.Point(93, 64)
        Me.PageSizeTemplateComboBox.Name = "PageSizeTemplateComboBox"
        Me.PageSizeTemplateComboBox.Size = New System.Drawing.Size(296, 21)
        Me.PageSizeTemplateComboBox.TabIndex = 369
        '
        'PrintWidthTextBox
        '
        Me.PrintWidthTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PrintWidthTextBox.Location = New System.Drawing.Point(93, 90)
        Me.PrintWidthTextBox.Name = "PrintWidthTextBox"
        Me.PrintWidthTextBox.Size = New System.Drawing.Size(296, 20)
        Me.PrintWidthTextBox.TabIndex = 371
        '
        'ComboBox2
        '
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(93, 140)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(296, 21)
        Me.ComboBox2.TabIndex = 376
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
        Me.Button4.Location = New System.Drawing.Point(325, 0)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(79, 33)
        Me.Button4.TabIndex = 556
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
        Me.MoveLbl.Size = New System.Drawing.Size(404, 33)
        Me.MoveLbl.TabIndex = 557
        Me.MoveLbl.Text = "  Print Settings"
        Me.MoveLbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Teal
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(14, 140)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(79, 21)
        Me.Label1.TabIndex = 558
        Me.Label1.Text = "Template"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(14, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(186, 13)
        Me.Label2.TabIndex = 559
        Me.Label2.Text = "Please select page size and Template"
        '
        'INVPrintSettingsFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.ClientSize = New System.Drawing.Size(404, 210)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.MoveLbl)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.savebttn)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.PrintHeightTextBox)
        Me.Controls.Add(Me.PageSizeTemplateComboBox)
        Me.Controls.Add(Me.PrintWidthTextBox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "INVPrintSettingsFrm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "INVPrintSettingsFrm"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label8 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents savebttn As Button
    Friend WithEvents Label6 As Label
    Friend WithEvents PrintHeightTextBox As TextBox
    Friend WithEvents PageSizeTemplateComboBox As ComboBox
    Friend WithEvents PrintWidthTextBox As TextBox
    Friend WithEvents ComboBox2 As ComboBox
    Friend WithEvents Button4 As Button
    Friend WithEvents MoveLbl As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
End Class
