<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class KSAQr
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.SellerNameTXT = New System.Windows.Forms.TextBox()
        Me.SellerVATNoTxt = New System.Windows.Forms.TextBox()
        Me.DateTimeTxt = New System.Windows.Forms.TextBox()
        Me.InvoiceTotalTXT = New System.Windows.Forms.TextBox()
        Me.VATTotalTXT = New System.Windows.Forms.TextBox()
        Me.VatTotalHex = New System.Windows.Forms.TextBox()
        Me.InvoicTotalHex = New System.Windows.Forms.TextBox()
        Me.DateTimeHex = New System.Windows.Forms.TextBox()
        Me.SellerNameVATNoHex = New System.Windows.Forms.TextBox()
        Me.SellerNameHex = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(58, 70)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(61, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "SellerName"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(58, 102)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(63, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "SellerVatNo"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(58, 134)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(53, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Date&Time"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(58, 161)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(69, 13)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Invoice Total"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(58, 195)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(55, 13)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "VAT Total"
        '
        'SellerNameTXT
        '
        Me.SellerNameTXT.Location = New System.Drawing.Point(136, 67)
        Me.SellerNameTXT.Name = "SellerNameTXT"
        Me.SellerNameTXT.Size = New System.Drawing.Size(274, 20)
        Me.SellerNameTXT.TabIndex = 5
        '
        'SellerVATNoTxt
        '
        Me.SellerVATNoTxt.Location = New System.Drawing.Point(136, 99)
        Me.SellerVATNoTxt.Name = "SellerVATNoTxt"
        Me.SellerVATNoTxt.Size = New System.Drawing.Size(274, 20)
        Me.SellerVATNoTxt.TabIndex = 6
        '
        'DateTimeTxt
        '
        Me.DateTimeTxt.Location = New System.Drawing.Point(136, 131)
        Me.DateTimeTxt.Name = "DateTimeTxt"
        Me.DateTimeTxt.Size = New System.Drawing.Size(274, 20)
        Me.DateTimeTxt.TabIndex = 7
        '
        'InvoiceTotalTXT
        '
        Me.InvoiceTotalTXT.Location = New System.Drawing.Point(136, 161)
        Me.InvoiceTotalTXT.Name = "InvoiceTotalTXT"
        Me.InvoiceTotalTXT.Size = New System.Drawing.Size(274, 20)
        Me.InvoiceTotalTXT.TabIndex = 8
        '
        'VATTotalTXT
        '
        Me.VATTotalTXT.Location = New System.Drawing.Point(136, 192)
        Me.VATTotalTXT.Name = "VATTotalTXT"
        Me.VATTotalTXT.Size = New System.Drawing.Size(274, 20)
        Me.VATTotalTXT.TabIndex = 9
        '
        'VatTotalHex
        '
        Me.VatTotalHex.Location = New System.Drawing.Point(427, 192)
        Me.VatTotalHex.Name = "VatTotalHex"
        Me.VatTotalHex.Size = New System.Drawing.Size(274, 20)
        Me.VatTotalHex.TabIndex = 14
        '
        'InvoicTotalHex
        '
        Me.InvoicTotalHex.Location = New System.Drawing.Point(427, 161)
        Me.InvoicTotalHex.Name = "InvoicTotalHex"
        Me.InvoicTotalHex.Size = New System.Drawing.Size(274, 20)
        Me.InvoicTotalHex.TabIndex = 13
        '
        'DateTimeHex
        '
        Me.DateTimeHex.Location = New System.Drawing.Point(427, 131)
        Me.DateTimeHex.Name = "DateTimeHex"
        Me.DateTimeHex.Size = New System.Drawing.Size(274, 20)
        Me.DateTimeHex.TabIndex = 12
        '
        'SellerNameVATNoHex
        '
        Me.SellerNameVATNoHex.Location = New System.Drawing.Point(427, 99)
        Me.SellerNameVATNoHex.Name = "SellerNameVATNoHex"
        Me.SellerNameVATNoHex.Size = New System.Drawing.Size(274, 20)
        Me.SellerNameVATNoHex.TabIndex = 11
        '
        'SellerNameHex
        '
        Me.SellerNameHex.Location = New System.Drawing.Point(427, 67)
        Me.SellerNameHex.Name = "SellerNameHex"
        Me.SellerNameHex.Size = New System.Drawing.Size(274, 20)
        Me.SellerNameHex.TabIndex = 10
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(233, 295)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 15
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'KSAQr
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 450)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.VatTotalHex)
        Me.Controls.Add(Me.InvoicTotalHex)
        Me.Controls.Add(Me.DateTimeHex)
        Me.Controls.Add(Me.SellerNameVATNoHex)
        Me.Controls.Add(Me.SellerNameHex)
        Me.Controls.Add(Me.VATTotalTXT)
        Me.Controls.Add(Me.InvoiceTotalTXT)
        Me.Controls.Add(Me.DateTimeTxt)
        Me.Controls.Add(Me.SellerVATNoTxt)
        Me.Controls.Add(Me.SellerNameTXT)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Name = "KSAQr"
        Me.Text = "KSAQr"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents SellerNameTXT As TextBox
    Friend WithEvents SellerVATNoTxt As TextBox
    Friend WithEvents DateTimeTxt As TextBox
    Friend WithEvents InvoiceTotalTXT As TextBox
    Friend WithEvents VATTotalTXT As TextBox
    Friend WithEvents VatTotalHex As TextBox
    Friend WithEvents InvoicTotalHex As TextBox
    Friend WithEvents DateTimeHex As TextBox
    Friend WithEvents SellerNameVATNoHex As TextBox
    Friend WithEvents SellerNameHex As TextBox
    Friend WithEvents Button1 As Button
End Class
