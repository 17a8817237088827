<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class QRFrm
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
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.SellernameTxt = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SellerNameHex = New System.Windows.Forms.TextBox()
        Me.SellernameTLV = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.SellerVatNoTLV = New System.Windows.Forms.TextBox()
        Me.SellerVatNoHex = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.SellerVatNo = New System.Windows.Forms.TextBox()
        Me.datetimetlv = New System.Windows.Forms.TextBox()
        Me.datetimehex = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.datetimetxt = New System.Windows.Forms.TextBox()
        Me.invoicetotaltlv = New System.Windows.Forms.TextBox()
        Me.invoicetotalhex = New System.Windows.Forms.TextBox()
        Me.invoicetotal = New System.Windows.Forms.Label()
        Me.invoicetotaltxt = New System.Windows.Forms.TextBox()
        Me.VATtotaltlv = New System.Windows.Forms.TextBox()
        Me.VATtotalhex = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.VATtotaltxt = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TLV1 = New System.Windows.Forms.TextBox()
        Me.TLV2 = New System.Windows.Forms.TextBox()
        Me.TLV3 = New System.Windows.Forms.TextBox()
        Me.TLV6 = New System.Windows.Forms.TextBox()
        Me.TLV5 = New System.Windows.Forms.TextBox()
        Me.TLV4 = New System.Windows.Forms.TextBox()
        Me.TLV9 = New System.Windows.Forms.TextBox()
        Me.TLV8 = New System.Windows.Forms.TextBox()
        Me.TLV7 = New System.Windows.Forms.TextBox()
        Me.TLV12 = New System.Windows.Forms.TextBox()
        Me.TLV11 = New System.Windows.Forms.TextBox()
        Me.TLV10 = New System.Windows.Forms.TextBox()
        Me.TLV15 = New System.Windows.Forms.TextBox()
        Me.TLV14 = New System.Windows.Forms.TextBox()
        Me.TLV13 = New System.Windows.Forms.TextBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.base64txt = New System.Windows.Forms.TextBox()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(418, 50)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(324, 297)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(45, 557)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(325, 57)
        Me.TextBox1.TabIndex = 1
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(539, 490)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(149, 76)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(551, 572)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(99, 42)
        Me.Button2.TabIndex = 3
        Me.Button2.Text = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'SellernameTxt
        '
        Me.SellernameTxt.Location = New System.Drawing.Point(26, 33)
        Me.SellernameTxt.Name = "SellernameTxt"
        Me.SellernameTxt.Size = New System.Drawing.Size(293, 20)
        Me.SellernameTxt.TabIndex = 4
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(23, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(61, 13)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "SellerName"
        '
        'SellerNameHex
        '
        Me.SellerNameHex.Location = New System.Drawing.Point(26, 52)
        Me.SellerNameHex.Name = "SellerNameHex"
        Me.SellerNameHex.Size = New System.Drawing.Size(231, 20)
        Me.SellerNameHex.TabIndex = 6
        '
        'SellernameTLV
        '
        Me.SellernameTLV.Location = New System.Drawing.Point(256, 52)
        Me.SellernameTLV.Name = "SellernameTLV"
        Me.SellernameTLV.Size = New System.Drawing.Size(63, 20)
        Me.SellernameTLV.TabIndex = 7
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(119, 474)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(101, 45)
        Me.Button3.TabIndex = 8
        Me.Button3.Text = "Button3"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'SellerVatNoTLV
        '
        Me.SellerVatNoTLV.Location = New System.Drawing.Point(256, 112)
        Me.SellerVatNoTLV.Name = "SellerVatNoTLV"
        Me.SellerVatNoTLV.Size = New System.Drawing.Size(63, 20)
        Me.SellerVatNoTLV.TabIndex = 12
        '
        'SellerVatNoHex
        '
        Me.SellerVatNoHex.Location = New System.Drawing.Point(26, 112)
        Me.SellerVatNoHex.Name = "SellerVatNoHex"
        Me.SellerVatNoHex.Size = New System.Drawing.Size(231, 20)
        Me.SellerVatNoHex.TabIndex = 11
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(23, 79)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(68, 13)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "SellerVATNo"
        '
        'SellerVatNo
        '
        Me.SellerVatNo.Location = New System.Drawing.Point(26, 93)
        Me.SellerVatNo.Name = "SellerVatNo"
        Me.SellerVatNo.Size = New System.Drawing.Size(293, 20)
        Me.SellerVatNo.TabIndex = 9
        '
        'datetimetlv
        '
        Me.datetimetlv.Location = New System.Drawing.Point(256, 173)
        Me.datetimetlv.Name = "datetimetlv"
        Me.datetimetlv.Size = New System.Drawing.Size(63, 20)
        Me.datetimetlv.TabIndex = 16
        '
        'datetimehex
        '
        Me.datetimehex.Location = New System.Drawing.Point(26, 173)
        Me.datetimehex.Name = "datetimehex"
        Me.datetimehex.Size = New System.Drawing.Size(231, 20)
        Me.datetimehex.TabIndex = 15
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(23, 140)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(73, 13)
        Me.Label3.TabIndex = 14
        Me.Label3.Text = "Date and time"
        '
        'datetimetxt
        '
        Me.datetimetxt.Location = New System.Drawing.Point(26, 154)
        Me.datetimetxt.Name = "datetimetxt"
        Me.datetimetxt.Size = New System.Drawing.Size(293, 20)
        Me.datetimetxt.TabIndex = 13
        '
        'invoicetotaltlv
        '
        Me.invoicetotaltlv.Location = New System.Drawing.Point(256, 239)
        Me.invoicetotaltlv.Name = "invoicetotaltlv"
        Me.invoicetotaltlv.Size = New System.Drawing.Size(63, 20)
        Me.invoicetotaltlv.TabIndex = 20
        '
        'invoicetotalhex
        '
        Me.invoicetotalhex.Location = New System.Drawing.Point(26, 239)
        Me.invoicetotalhex.Name = "invoicetotalhex"
        Me.invoicetotalhex.Size = New System.Drawing.Size(231, 20)
        Me.invoicetotalhex.TabIndex = 19
        '
        'invoicetotal
        '
        Me.invoicetotal.AutoSize = True
        Me.invoicetotal.Location = New System.Drawing.Point(23, 206)
        Me.invoicetotal.Name = "invoicetotal"
        Me.invoicetotal.Size = New System.Drawing.Size(61, 13)
        Me.invoicetotal.TabIndex = 18
        Me.invoicetotal.Text = "invoicetotal"
        '
        'invoicetotaltxt
        '
        Me.invoicetotaltxt.Location = New System.Drawing.Point(26, 220)
        Me.invoicetotaltxt.Name = "invoicetotaltxt"
        Me.invoicetotaltxt.Size = New System.Drawing.Size(293, 20)
        Me.invoicetotaltxt.TabIndex = 17
        '
        'VATtotaltlv
        '
        Me.VATtotaltlv.Location = New System.Drawing.Point(256, 305)
        Me.VATtotaltlv.Name = "VATtotaltlv"
        Me.VATtotaltlv.Size = New System.Drawing.Size(63, 20)
        Me.VATtotaltlv.TabIndex = 24
        '
        'VATtotalhex
        '
        Me.VATtotalhex.Location = New System.Drawing.Point(26, 305)
        Me.VATtotalhex.Name = "VATtotalhex"
        Me.VATtotalhex.Size = New System.Drawing.Size(231, 20)
        Me.VATtotalhex.TabIndex = 23
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(23, 272)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(48, 13)
        Me.Label4.TabIndex = 22
        Me.Label4.Text = "VATtotal"
        '
        'VATtotaltxt
        '
        Me.VATtotaltxt.Location = New System.Drawing.Point(26, 286)
        Me.VATtotaltxt.Name = "VATtotaltxt"
        Me.VATtotaltxt.Size = New System.Drawing.Size(293, 20)
        Me.VATtotaltxt.TabIndex = 21
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(23, 379)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(54, 13)
        Me.Label5.TabIndex = 25
        Me.Label5.Text = "TLVString"
        '
        'TLV1
        '
        Me.TLV1.Location = New System.Drawing.Point(26, 395)
        Me.TLV1.Name = "TLV1"
        Me.TLV1.Size = New System.Drawing.Size(20, 20)
        Me.TLV1.TabIndex = 26
        Me.TLV1.Text = "01"
        '
        'TLV2
        '
        Me.TLV2.Location = New System.Drawing.Point(45, 395)
        Me.TLV2.Name = "TLV2"
        Me.TLV2.Size = New System.Drawing.Size(20, 20)
        Me.TLV2.TabIndex = 27
        '
        'TLV3
        '
        Me.TLV3.Location = New System.Drawing.Point(64, 395)
        Me.TLV3.Name = "TLV3"
        Me.TLV3.Size = New System.Drawing.Size(84, 20)
        Me.TLV3.TabIndex = 28
        '
        'TLV6
        '
        Me.TLV6.Location = New System.Drawing.Point(202, 395)
        Me.TLV6.Name = "TLV6"
        Me.TLV6.Size = New System.Drawing.Size(84, 20)
        Me.TLV6.TabIndex = 31
        '
        'TLV5
        '
        Me.TLV5.Location = New System.Drawing.Point(183, 395)
        Me.TLV5.Name = "TLV5"
        Me.TLV5.Size = New System.Drawing.Size(20, 20)
        Me.TLV5.TabIndex = 30
        '
        'TLV4
        '
        Me.TLV4.Location = New System.Drawing.Point(164, 395)
        Me.TLV4.Name = "TLV4"
        Me.TLV4.Size = New System.Drawing.Size(20, 20)
        Me.TLV4.TabIndex = 29
        Me.TLV4.Text = "02"
        '
        'TLV9
        '
        Me.TLV9.Location = New System.Drawing.Point(334, 395)
        Me.TLV9.Name = "TLV9"
        Me.TLV9.Size = New System.Drawing.Size(84, 20)
        Me.TLV9.TabIndex = 34
        '
        'TLV8
        '
        Me.TLV8.Location = New System.Drawing.Point(315, 395)
        Me.TLV8.Name = "TLV8"
        Me.TLV8.Size = New System.Drawing.Size(20, 20)
        Me.TLV8.TabIndex = 33
        '
        'TLV7
        '
        Me.TLV7.Location = New System.Drawing.Point(296, 395)
        Me.TLV7.Name = "TLV7"
        Me.TLV7.Size = New System.Drawing.Size(20, 20)
        Me.TLV7.TabIndex = 32
        Me.TLV7.Text = "03"
        '
        'TLV12
        '
        Me.TLV12.Location = New System.Drawing.Point(469, 395)
        Me.TLV12.Name = "TLV12"
        Me.TLV12.Size = New System.Drawing.Size(84, 20)
        Me.TLV12.TabIndex = 37
        '
        'TLV11
        '
        Me.TLV11.Location = New System.Drawing.Point(450, 395)
        Me.TLV11.Name = "TLV11"
        Me.TLV11.Size = New System.Drawing.Size(20, 20)
        Me.TLV11.TabIndex = 36
        '
        'TLV10
        '
        Me.TLV10.Location = New System.Drawing.Point(431, 395)
        Me.TLV10.Name = "TLV10"
        Me.TLV10.Size = New System.Drawing.Size(20, 20)
        Me.TLV10.TabIndex = 35
        Me.TLV10.Text = "04"
        '
        'TLV15
        '
        Me.TLV15.Location = New System.Drawing.Point(604, 395)
        Me.TLV15.Name = "TLV15"
        Me.TLV15.Size = New System.Drawing.Size(84, 20)
        Me.TLV15.TabIndex = 40
        '
        'TLV14
        '
        Me.TLV14.Location = New System.Drawing.Point(585, 395)
        Me.TLV14.Name = "TLV14"
        Me.TLV14.Size = New System.Drawing.Size(20, 20)
        Me.TLV14.TabIndex = 39
        '
        'TLV13
        '
        Me.TLV13.Location = New System.Drawing.Point(566, 395)
        Me.TLV13.Name = "TLV13"
        Me.TLV13.Size = New System.Drawing.Size(20, 20)
        Me.TLV13.TabIndex = 38
        Me.TLV13.Text = "05"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(234, 474)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(101, 45)
        Me.Button4.TabIndex = 41
        Me.Button4.Text = "Button4"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(23, 427)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(68, 13)
        Me.Label6.TabIndex = 42
        Me.Label6.Text = "Base64string"
        '
        'base64txt
        '
        Me.base64txt.Location = New System.Drawing.Point(26, 442)
        Me.base64txt.Name = "base64txt"
        Me.base64txt.Size = New System.Drawing.Size(662, 20)
        Me.base64txt.TabIndex = 43
        '
        'QRFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 650)
        Me.Controls.Add(Me.base64txt)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.TLV15)
        Me.Controls.Add(Me.TLV14)
        Me.Controls.Add(Me.TLV13)
        Me.Controls.Add(Me.TLV12)
        Me.Controls.Add(Me.TLV11)
        Me.Controls.Add(Me.TLV10)
        Me.Controls.Add(Me.TLV9)
        Me.Controls.Add(Me.TLV8)
        Me.Controls.Add(Me.TLV7)
        Me.Controls.Add(Me.TLV6)
        Me.Controls.Add(Me.TLV5)
        Me.Controls.Add(Me.TLV4)
        Me.Controls.Add(Me.TLV3)
        Me.Controls.Add(Me.TLV2)
        Me.Controls.Add(Me.TLV1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.VATtotaltlv)
        Me.Controls.Add(Me.VATtotalhex)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.VATtotaltxt)
        Me.Controls.Add(Me.invoicetotaltlv)
        Me.Controls.Add(Me.invoicetotalhex)
        Me.Controls.Add(Me.invoicetotal)
        Me.Controls.Add(Me.invoicetotaltxt)
        Me.Controls.Add(Me.datetimetlv)
        Me.Controls.Add(Me.datetimehex)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.datetimetxt)
        Me.Controls.Add(Me.SellerVatNoTLV)
        Me.Controls.Add(Me.SellerVatNoHex)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.SellerVatNo)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.SellernameTLV)
        Me.Controls.Add(Me.SellerNameHex)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.SellernameTxt)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Name = "QRFrm"
        Me.Text = "QRFrm"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents Button1 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents SellernameTxt As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents SellerNameHex As TextBox
    Friend WithEvents SellernameTLV As TextBox
    Friend WithEvents Button3 As Button
    Friend WithEvents SellerVatNoTLV As TextBox
    Friend WithEvents SellerVatNoHex As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents SellerVatNo As TextBox
    Friend WithEvents datetimetlv As TextBox
    Friend WithEvents datetimehex As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents datetimetxt As TextBox
    Friend WithEvents invoicetotaltlv As TextBox
    Friend WithEvents invoicetotalhex As TextBox
    Friend WithEvents invoicetotal As Label
    Friend WithEvents invoicetotaltxt As TextBox
    Friend WithEvents VATtotaltlv As TextBox
    Friend WithEvents VATtotalhex As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents VATtotaltxt As TextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents TLV1 As TextBox
    Friend WithEvents TLV2 As TextBox
    Friend WithEvents TLV3 As TextBox
    Friend WithEvents TLV6 As TextBox
    Friend WithEvents TLV5 As TextBox
    Friend WithEvents TLV4 As TextBox
    Friend WithEvents TLV9 As TextBox
    Friend WithEvents TLV8 As TextBox
    Friend WithEvents TLV7 As TextBox
    Friend WithEvents TLV12 As TextBox
    Friend WithEvents TLV11 As TextBox
    Friend WithEvents TLV10 As TextBox
    Friend WithEvents TLV15 As TextBox
    Friend WithEvents TLV14 As TextBox
    Friend WithEvents TLV13 As TextBox
    Friend WithEvents Button4 As Button
    Friend WithEvents Label6 As Label
    Friend WithEvents base64txt As TextBox
End Class
