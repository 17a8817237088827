<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DiscountCalcFrm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DiscountCalcFrm))
        Me.RateLBL = New System.Windows.Forms.Label()
        Me.TaxPerLBL = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.MoveLbl = New System.Windows.Forms.Label()
        Me.ProjectLabelsTBLTableAdapter1 = New DordaFen.DordaFenDBDataSetTableAdapters.ProjectLabelsTBLTableAdapter()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.discountlbl = New System.Windows.Forms.Label()
        Me.okbtn = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'RateLBL
        '
        Me.RateLBL.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.RateLBL.ForeColor = System.Drawing.Color.Black
        Me.RateLBL.Location = New System.Drawing.Point(66, 303)
        Me.RateLBL.Name = "RateLBL"
        Me.RateLBL.Size = New System.Drawing.Size(117, 23)
        Me.RateLBL.TabIndex = 0
        Me.RateLBL.Text = "0"
        Me.RateLBL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TaxPerLBL
        '
        Me.TaxPerLBL.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.TaxPerLBL.ForeColor = System.Drawing.Color.Black
        Me.TaxPerLBL.Location = New System.Drawing.Point(248, 303)
        Me.TaxPerLBL.Name = "TaxPerLBL"
        Me.TaxPerLBL.Size = New System.Drawing.Size(117, 23)
        Me.TaxPerLBL.TabIndex = 1
        Me.TaxPerLBL.Text = "0"
        Me.TaxPerLBL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox1
        '
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(28, 57)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(248, 31)
        Me.TextBox1.TabIndex = 3
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(189, 303)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(59, 23)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Tax %"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(7, 303)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(59, 23)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Rate"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(213, -1)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(91, 33)
        Me.Button4.TabIndex = 413
        Me.Button4.Text = "X"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'MoveLbl
        '
        Me.MoveLbl.BackColor = System.Drawing.Color.DarkSlateGray
        Me.MoveLbl.Dock = System.Windows.Forms.DockStyle.Top
        Me.MoveLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MoveLbl.ForeColor = System.Drawing.Color.White
        Me.MoveLbl.Location = New System.Drawing.Point(0, 0)
        Me.MoveLbl.Name = "MoveLbl"
        Me.MoveLbl.Size = New System.Drawing.Size(300, 33)
        Me.MoveLbl.TabIndex = 414
        Me.MoveLbl.Text = "  Discount Calculator"
        Me.MoveLbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ProjectLabelsTBLTableAdapter1
        '
        Me.ProjectLabelsTBLTableAdapter1.ClearBeforeFill = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(83, 41)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(145, 13)
        Me.Label3.TabIndex = 416
        Me.Label3.Text = "Enter Total Amount (Incl Tax)"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Black
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(28, 87)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(248, 23)
        Me.Label4.TabIndex = 418
        Me.Label4.Text = "Total discount is"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'discountlbl
        '
        Me.discountlbl.BackColor = System.Drawing.Color.Black
        Me.discountlbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.discountlbl.ForeColor = System.Drawing.Color.Lime
        Me.discountlbl.Location = New System.Drawing.Point(28, 110)
        Me.discountlbl.Name = "discountlbl"
        Me.discountlbl.Size = New System.Drawing.Size(248, 45)
        Me.discountlbl.TabIndex = 417
        Me.discountlbl.Text = "0"
        Me.discountlbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'okbtn
        '
        Me.okbtn.BackColor = System.Drawing.Color.DarkSlateGray
        Me.okbtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.okbtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.okbtn.FlatAppearance.BorderSize = 0
        Me.okbtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.okbtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.okbtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.okbtn.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.okbtn.ForeColor = System.Drawing.Color.White
        Me.okbtn.Location = New System.Drawing.Point(28, 155)
        Me.okbtn.Name = "okbtn"
        Me.okbtn.Size = New System.Drawing.Size(248, 33)
        Me.okbtn.TabIndex = 419
        Me.okbtn.Text = "OK"
        Me.okbtn.UseVisualStyleBackColor = False
        '
        'DiscountCalcFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.ClientSize = New System.Drawing.Size(300, 220)
        Me.Controls.Add(Me.okbtn)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.discountlbl)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.MoveLbl)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TaxPerLBL)
        Me.Controls.Add(Me.RateLBL)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "DiscountCalcFrm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "DiscountCalcFrm"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents RateLBL As Label
    Friend WithEvents TaxPerLBL As Label
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Button4 As Button
    Friend WithEvents MoveLbl As Label
    Friend WithEvents ProjectLabelsTBLTableAdapter1 As DordaFenDBDataSetTableAdapters.ProjectLabelsTBLTableAdapter
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents discountlbl As Label
    Friend WithEvents okbtn As Button
End Class
