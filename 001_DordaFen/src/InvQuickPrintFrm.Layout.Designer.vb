' Layout of InvQuickPrintFrm: no file holds its designer code, so this one creates every control the
' class declares (the receipt preview RichTextBox1, the template and printer lists, the print options,
' the buttons, the print document and the one-shot print timer) and puts them on the form plainly.
' The template list holds the names the Load and Preview handlers compare against.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class InvQuickPrintFrm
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TemplateCombo = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Printer1Cmb = New System.Windows.Forms.ComboBox()
        Me.SecondPrintChk = New System.Windows.Forms.CheckBox()
        Me.Printer2Cmb = New System.Windows.Forms.ComboBox()
        Me.ThirdPrintChk = New System.Windows.Forms.CheckBox()
        Me.Printer3Cmb = New System.Windows.Forms.ComboBox()
        Me.LogoCheck = New System.Windows.Forms.CheckBox()
        Me.VATDetailsChk = New System.Windows.Forms.CheckBox()
        Me.NonTaxableValueInPrintChk = New System.Windows.Forms.CheckBox()
        Me.PreviewBtn = New System.Windows.Forms.Button()
        Me.PrintBtn = New System.Windows.Forms.Button()
        Me.CloseBtn = New System.Windows.Forms.Button()
        Me.PrintDoc = New System.Drawing.Printing.PrintDocument()
        Me.PrintTimer = New System.Windows.Forms.Timer(Me.components)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RichTextBox1
        '
        Me.RichTextBox1.BackColor = System.Drawing.Color.White
        Me.RichTextBox1.Font = New System.Drawing.Font("Consolas", 10.0!)
        Me.RichTextBox1.Location = New System.Drawing.Point(12, 12)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(330, 620)
        Me.RichTextBox1.TabIndex = 0
        Me.RichTextBox1.Text = ""
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.Location = New System.Drawing.Point(12, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(100, 50)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox1.TabIndex = 16
        Me.PictureBox1.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(354, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(51, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Template"
        '
        'TemplateCombo
        '
        Me.TemplateCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TemplateCombo.FormattingEnabled = True
        Me.TemplateCombo.Items.AddRange(New Object() {"Standard_VAT_1", "Standard_Without_VAT_1", "Standard_VAT_Mini_1", "Standard_Without_VAT_Mini_1", "Restaurant_VAT_1", "Restaurant_VAT_Tittle10Percentage", "Restaurant_Without_VAT_1", "Restaurant_VAT_Mini_1", "Restaurant_VAT_Mini_Tittle10Percentage", "Restaurant_Without_VAT_Mini_1"})
        Me.TemplateCombo.Location = New System.Drawing.Point(354, 28)
        Me.TemplateCombo.Name = "TemplateCombo"
        Me.TemplateCombo.Size = New System.Drawing.Size(240, 21)
        Me.TemplateCombo.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(354, 60)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(42, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Printer"
        '
        'Printer1Cmb
        '
        Me.Printer1Cmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Printer1Cmb.FormattingEnabled = True
        Me.Printer1Cmb.Location = New System.Drawing.Point(354, 76)
        Me.Printer1Cmb.Name = "Printer1Cmb"
        Me.Printer1Cmb.Size = New System.Drawing.Size(240, 21)
        Me.Printer1Cmb.TabIndex = 4
        '
        'SecondPrintChk
        '
        Me.SecondPrintChk.AutoSize = True
        Me.SecondPrintChk.Location = New System.Drawing.Point(354, 108)
        Me.SecondPrintChk.Name = "SecondPrintChk"
        Me.SecondPrintChk.Size = New System.Drawing.Size(86, 17)
        Me.SecondPrintChk.TabIndex = 5
        Me.SecondPrintChk.Text = "Second Print"
        Me.SecondPrintChk.UseVisualStyleBackColor = True
        '
        'Printer2Cmb
        '
        Me.Printer2Cmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Printer2Cmb.FormattingEnabled = True
        Me.Printer2Cmb.Location = New System.Drawing.Point(354, 128)
        Me.Printer2Cmb.Name = "Printer2Cmb"
        Me.Printer2Cmb.Size = New System.Drawing.Size(240, 21)
        Me.Printer2Cmb.TabIndex = 6
        Me.Printer2Cmb.Visible = False
        '
        'ThirdPrintChk
        '
        Me.ThirdPrintChk.AutoSize = True
        Me.ThirdPrintChk.Location = New System.Drawing.Point(354, 160)
        Me.ThirdPrintChk.Name = "ThirdPrintChk"
        Me.ThirdPrintChk.Size = New System.Drawing.Size(74, 17)
        Me.ThirdPrintChk.TabIndex = 7
        Me.ThirdPrintChk.Text = "Third Print"
        Me.ThirdPrintChk.UseVisualStyleBackColor = True
        '
        'Printer3Cmb
        '
        Me.Printer3Cmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Printer3Cmb.FormattingEnabled = True
        Me.Printer3Cmb.Location = New System.Drawing.Point(354, 180)
        Me.Printer3Cmb.Name = "Printer3Cmb"
        Me.Printer3Cmb.Size = New System.Drawing.Size(240, 21)
        Me.Printer3Cmb.TabIndex = 8
        Me.Printer3Cmb.Visible = False
        '
        'LogoCheck
        '
        Me.LogoCheck.AutoSize = True
        Me.LogoCheck.Location = New System.Drawing.Point(354, 216)
        Me.LogoCheck.Name = "LogoCheck"
        Me.LogoCheck.Size = New System.Drawing.Size(76, 17)
        Me.LogoCheck.TabIndex = 9
        Me.LogoCheck.Text = "Print Logo"
        Me.LogoCheck.UseVisualStyleBackColor = True
        '
        'VATDetailsChk
        '
        Me.VATDetailsChk.AutoSize = True
        Me.VATDetailsChk.Location = New System.Drawing.Point(354, 240)
        Me.VATDetailsChk.Name = "VATDetailsChk"
        Me.VATDetailsChk.Size = New System.Drawing.Size(82, 17)
        Me.VATDetailsChk.TabIndex = 10
        Me.VATDetailsChk.Text = "VAT Details"
        Me.VATDetailsChk.UseVisualStyleBackColor = True
        '
        'NonTaxableValueInPrintChk
        '
        Me.NonTaxableValueInPrintChk.AutoSize = True
        Me.NonTaxableValueInPrintChk.Location = New System.Drawing.Point(354, 264)
        Me.NonTaxableValueInPrintChk.Name = "NonTaxableValueInPrintChk"
        Me.NonTaxableValueInPrintChk.Size = New System.Drawing.Size(152, 17)
        Me.NonTaxableValueInPrintChk.TabIndex = 11
        Me.NonTaxableValueInPrintChk.Text = "Non Taxable Value In Print"
        Me.NonTaxableValueInPrintChk.UseVisualStyleBackColor = True
        '
        'PreviewBtn
        '
        Me.PreviewBtn.Location = New System.Drawing.Point(354, 300)
        Me.PreviewBtn.Name = "PreviewBtn"
        Me.PreviewBtn.Size = New System.Drawing.Size(240, 30)
        Me.PreviewBtn.TabIndex = 12
        Me.PreviewBtn.Text = "Preview"
        Me.PreviewBtn.UseVisualStyleBackColor = True
        '
        'PrintBtn
        '
        Me.PrintBtn.Location = New System.Drawing.Point(354, 336)
        Me.PrintBtn.Name = "PrintBtn"
        Me.PrintBtn.Size = New System.Drawing.Size(240, 30)
        Me.PrintBtn.TabIndex = 13
        Me.PrintBtn.Text = "Print"
        Me.PrintBtn.UseVisualStyleBackColor = True
        '
        'CloseBtn
        '
        Me.CloseBtn.Location = New System.Drawing.Point(354, 372)
        Me.CloseBtn.Name = "CloseBtn"
        Me.CloseBtn.Size = New System.Drawing.Size(240, 30)
        Me.CloseBtn.TabIndex = 14
        Me.CloseBtn.Text = "Close"
        Me.CloseBtn.UseVisualStyleBackColor = True
        '
        'PrintDoc
        '
        Me.PrintDoc.DocumentName = "Quick Print"
        '
        'PrintTimer
        '
        Me.PrintTimer.Interval = 1000
        '
        'InvQuickPrintFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(606, 644)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.CloseBtn)
        Me.Controls.Add(Me.PrintBtn)
        Me.Controls.Add(Me.PreviewBtn)
        Me.Controls.Add(Me.NonTaxableValueInPrintChk)
        Me.Controls.Add(Me.VATDetailsChk)
        Me.Controls.Add(Me.LogoCheck)
        Me.Controls.Add(Me.Printer3Cmb)
        Me.Controls.Add(Me.ThirdPrintChk)
        Me.Controls.Add(Me.Printer2Cmb)
        Me.Controls.Add(Me.SecondPrintChk)
        Me.Controls.Add(Me.Printer1Cmb)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TemplateCombo)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.RichTextBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "InvQuickPrintFrm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Quick Print"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
