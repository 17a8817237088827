Namespace Global.DordaFen
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RatePOSFrm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RatePOSFrm))
        Me.Button4 = New System.Windows.Forms.Button()
        Me.MoveLbl = New System.Windows.Forms.Label()
        Me.RateBtn = New System.Windows.Forms.Button()
        Me.UnitPriceTxt = New System.Windows.Forms.TextBox()
        Me.UnitRatePanel = New System.Windows.Forms.Panel()
        Me.UnitBtn = New System.Windows.Forms.Button()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.UnitRatePanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(306, 0)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(109, 51)
        Me.Button4.TabIndex = 413
        Me.Button4.Text = "X"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'MoveLbl
        '
        Me.MoveLbl.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.MoveLbl.Dock = System.Windows.Forms.DockStyle.Top
        Me.MoveLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MoveLbl.ForeColor = System.Drawing.Color.White
        Me.MoveLbl.Location = New System.Drawing.Point(0, 0)
        Me.MoveLbl.Name = "MoveLbl"
        Me.MoveLbl.Size = New System.Drawing.Size(414, 51)
        Me.MoveLbl.TabIndex = 414
        Me.MoveLbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RateBtn
        '
        Me.RateBtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RateBtn.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.RateBtn.FlatAppearance.BorderSize = 0
        Me.RateBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.RateBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.RateBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RateBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RateBtn.ForeColor = System.Drawing.Color.White
        Me.RateBtn.Location = New System.Drawing.Point(13, 93)
        Me.RateBtn.Name = "RateBtn"
        Me.RateBtn.Size = New System.Drawing.Size(361, 61)
        Me.RateBtn.TabIndex = 415
        Me.RateBtn.Text = "OK"
        Me.RateBtn.UseVisualStyleBackColor = False
        '
        'UnitPriceTxt
        '
        Me.UnitPriceTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitPriceTxt.Location = New System.Drawing.Point(13, 18)
        Me.UnitPriceTxt.Name = "UnitPriceTxt"
        Me.UnitPriceTxt.Size = New System.Drawing.Size(261, 47)
        Me.UnitPriceTxt.TabIndex = 416
        Me.UnitPriceTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'UnitRatePanel
        '
        Me.UnitRatePanel.Controls.Add(Me.UnitBtn)
        Me.UnitRatePanel.Controls.Add(Me.RateBtn)
        Me.UnitRatePanel.Controls.Add(Me.UnitPriceTxt)
        Me.UnitRatePanel.Location = New System.Drawing.Point(12, 105)
        Me.UnitRatePanel.Name = "UnitRatePanel"
        Me.UnitRatePanel.Size = New System.Drawing.Size(391, 177)
        Me.UnitRatePanel.TabIndex = 418
        '
        'UnitBtn
        '
        Me.UnitBtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.UnitBtn.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.UnitBtn.FlatAppearance.BorderSize = 0
        Me.UnitBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.UnitBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.UnitBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.UnitBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.UnitBtn.ForeColor = System.Drawing.Color.White
        Me.UnitBtn.Image = CType(resources.GetObject("UnitBtn.Image"), System.Drawing.Image)
        Me.UnitBtn.Location = New System.Drawing.Point(273, 18)
        Me.UnitBtn.Name = "UnitBtn"
        Me.UnitBtn.Size = New System.Drawing.Size(101, 47)
        Me.UnitBtn.TabIndex = 22376
        Me.UnitBtn.UseVisualStyleBackColor = False
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton1.Location = New System.Drawing.Point(27, 61)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(160, 35)
        Me.RadioButton1.TabIndex = 419
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Unit Price"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton2.Location = New System.Drawing.Point(202, 61)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(173, 35)
        Me.RadioButton2.TabIndex = 420
        Me.RadioButton2.Text = "Total Price"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RatePOSFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.ClientSize = New System.Drawing.Size(414, 295)
        Me.Controls.Add(Me.RadioButton2)
        Me.Controls.Add(Me.RadioButton1)
        Me.Controls.Add(Me.UnitRatePanel)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.MoveLbl)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "RatePOSFrm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RatePOSFrm"
        Me.UnitRatePanel.ResumeLayout(False)
        Me.UnitRatePanel.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Button4 As Button
    Friend WithEvents MoveLbl As Label
    Friend WithEvents RateBtn As Button
    Friend WithEvents UnitPriceTxt As TextBox
    Friend WithEvents UnitRatePanel As Panel
    Friend WithEvents UnitBtn As Button
    Friend WithEvents RadioButton1 As RadioButton
    Friend WithEvents RadioButton2 As RadioButton
End Class
End Namespace
