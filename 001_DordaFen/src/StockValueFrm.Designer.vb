<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class StockValueFrm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(StockValueFrm))
        Me.SalesAmtTxt = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.SalesRtnTxt = New System.Windows.Forms.TextBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.PurchaseTot = New System.Windows.Forms.TextBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.OpeningStkTxt = New System.Windows.Forms.TextBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.StockInTxt = New System.Windows.Forms.TextBox()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.StockTransferInTxt = New System.Windows.Forms.TextBox()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.ReceiptNotes = New System.Windows.Forms.TextBox()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.PurchasertnTxt = New System.Windows.Forms.TextBox()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.StockOutTxt = New System.Windows.Forms.TextBox()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.JobCardsTxt = New System.Windows.Forms.TextBox()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.DeliveryNoteTxt = New System.Windows.Forms.TextBox()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.StoTranOutTxt = New System.Windows.Forms.TextBox()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.TotStkinVal = New System.Windows.Forms.Button()
        Me.TotStockoutVal = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.TittleHead = New System.Windows.Forms.Label()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.StkValTot = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.Button23 = New System.Windows.Forms.Button()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.Button25 = New System.Windows.Forms.Button()
        Me.Button26 = New System.Windows.Forms.Button()
        Me.Button27 = New System.Windows.Forms.Button()
        Me.Button28 = New System.Windows.Forms.Button()
        Me.Button29 = New System.Windows.Forms.Button()
        Me.Button30 = New System.Windows.Forms.Button()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.Button31 = New System.Windows.Forms.Button()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'SalesAmtTxt
        '
        Me.SalesAmtTxt.Enabled = False
        Me.SalesAmtTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.SalesAmtTxt.Location = New System.Drawing.Point(629, 94)
        Me.SalesAmtTxt.Name = "SalesAmtTxt"
        Me.SalesAmtTxt.Size = New System.Drawing.Size(180, 22)
        Me.SalesAmtTxt.TabIndex = 1
        Me.SalesAmtTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        Me.Button2.Location = New System.Drawing.Point(436, 94)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(196, 22)
        Me.Button2.TabIndex = 98
        Me.Button2.Text = "Cost Of Sold Goods"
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
        Me.Button3.Location = New System.Drawing.Point(14, 122)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(196, 22)
        Me.Button3.TabIndex = 100
        Me.Button3.Text = "Cost Of Sales Return"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.UseVisualStyleBackColor = False
        '
        'SalesRtnTxt
        '
        Me.SalesRtnTxt.Enabled = False
        Me.SalesRtnTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.SalesRtnTxt.Location = New System.Drawing.Point(210, 122)
        Me.SalesRtnTxt.Name = "SalesRtnTxt"
        Me.SalesRtnTxt.Size = New System.Drawing.Size(177, 22)
        Me.SalesRtnTxt.TabIndex = 99
        Me.SalesRtnTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        Me.Button4.Location = New System.Drawing.Point(14, 94)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(196, 22)
        Me.Button4.TabIndex = 102
        Me.Button4.Text = "Cost Of Purchase"
        Me.Button4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button4.UseVisualStyleBackColor = False
        '
        'PurchaseTot
        '
        Me.PurchaseTot.Enabled = False
        Me.PurchaseTot.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.PurchaseTot.Location = New System.Drawing.Point(210, 94)
        Me.PurchaseTot.Name = "PurchaseTot"
        Me.PurchaseTot.Size = New System.Drawing.Size(177, 22)
        Me.PurchaseTot.TabIndex = 101
        Me.PurchaseTot.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        Me.Button5.Location = New System.Drawing.Point(14, 150)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(196, 22)
        Me.Button5.TabIndex = 104
        Me.Button5.Text = "Cost Of Opening Stock"
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button5.UseVisualStyleBackColor = False
        '
        'OpeningStkTxt
        '
        Me.OpeningStkTxt.Enabled = False
        Me.OpeningStkTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.OpeningStkTxt.Location = New System.Drawing.Point(210, 150)
        Me.OpeningStkTxt.Name = "OpeningStkTxt"
        Me.OpeningStkTxt.Size = New System.Drawing.Size(177, 22)
        Me.OpeningStkTxt.TabIndex = 103
        Me.OpeningStkTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        Me.Button6.Location = New System.Drawing.Point(14, 178)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(196, 22)
        Me.Button6.TabIndex = 106
        Me.Button6.Text = "Cost Of Stock Adjustment IN"
        Me.Button6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button6.UseVisualStyleBackColor = False
        '
        'StockInTxt
        '
        Me.StockInTxt.Enabled = False
        Me.StockInTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.StockInTxt.Location = New System.Drawing.Point(210, 178)
        Me.StockInTxt.Name = "StockInTxt"
        Me.StockInTxt.Size = New System.Drawing.Size(177, 22)
        Me.StockInTxt.TabIndex = 105
        Me.StockInTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.Teal
        Me.Button7.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button7.FlatAppearance.BorderSize = 0
        Me.Button7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.ForeColor = System.Drawing.Color.White
        Me.Button7.Location = New System.Drawing.Point(14, 234)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(196, 22)
        Me.Button7.TabIndex = 108
        Me.Button7.Text = "Cost Of Stock Transfer IN"
        Me.Button7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button7.UseVisualStyleBackColor = False
        '
        'StockTransferInTxt
        '
        Me.StockTransferInTxt.Enabled = False
        Me.StockTransferInTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.StockTransferInTxt.Location = New System.Drawing.Point(210, 234)
        Me.StockTransferInTxt.Name = "StockTransferInTxt"
        Me.StockTransferInTxt.Size = New System.Drawing.Size(177, 22)
        Me.StockTransferInTxt.TabIndex = 107
        Me.StockTransferInTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.Teal
        Me.Button8.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button8.FlatAppearance.BorderSize = 0
        Me.Button8.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.ForeColor = System.Drawing.Color.White
        Me.Button8.Location = New System.Drawing.Point(14, 206)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(196, 22)
        Me.Button8.TabIndex = 110
        Me.Button8.Text = "Cost Of Non Imported Receipt Notes"
        Me.Button8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button8.UseVisualStyleBackColor = False
        '
        'ReceiptNotes
        '
        Me.ReceiptNotes.Enabled = False
        Me.ReceiptNotes.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.ReceiptNotes.Location = New System.Drawing.Point(210, 206)
        Me.ReceiptNotes.Name = "ReceiptNotes"
        Me.ReceiptNotes.Size = New System.Drawing.Size(177, 22)
        Me.ReceiptNotes.TabIndex = 109
        Me.ReceiptNotes.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.Teal
        Me.Button9.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button9.FlatAppearance.BorderSize = 0
        Me.Button9.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.ForeColor = System.Drawing.Color.White
        Me.Button9.Location = New System.Drawing.Point(436, 122)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(196, 22)
        Me.Button9.TabIndex = 112
        Me.Button9.Text = "Cost Of Purchase Return"
        Me.Button9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button9.UseVisualStyleBackColor = False
        '
        'PurchasertnTxt
        '
        Me.PurchasertnTxt.Enabled = False
        Me.PurchasertnTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.PurchasertnTxt.Location = New System.Drawing.Point(629, 122)
        Me.PurchasertnTxt.Name = "PurchasertnTxt"
        Me.PurchasertnTxt.Size = New System.Drawing.Size(180, 22)
        Me.PurchasertnTxt.TabIndex = 111
        Me.PurchasertnTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.Teal
        Me.Button10.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button10.FlatAppearance.BorderSize = 0
        Me.Button10.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button10.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.ForeColor = System.Drawing.Color.White
        Me.Button10.Location = New System.Drawing.Point(436, 150)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(196, 22)
        Me.Button10.TabIndex = 114
        Me.Button10.Text = "Cost Of Stock Stock Adjustment Out"
        Me.Button10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button10.UseVisualStyleBackColor = False
        '
        'StockOutTxt
        '
        Me.StockOutTxt.Enabled = False
        Me.StockOutTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.StockOutTxt.Location = New System.Drawing.Point(629, 150)
        Me.StockOutTxt.Name = "StockOutTxt"
        Me.StockOutTxt.Size = New System.Drawing.Size(180, 22)
        Me.StockOutTxt.TabIndex = 113
        Me.StockOutTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.Teal
        Me.Button11.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button11.FlatAppearance.BorderSize = 0
        Me.Button11.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button11.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button11.ForeColor = System.Drawing.Color.White
        Me.Button11.Location = New System.Drawing.Point(436, 178)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(196, 22)
        Me.Button11.TabIndex = 116
        Me.Button11.Text = "Cost Of Non Imported JobCard"
        Me.Button11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button11.UseVisualStyleBackColor = False
        '
        'JobCardsTxt
        '
        Me.JobCardsTxt.Enabled = False
        Me.JobCardsTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.JobCardsTxt.Location = New System.Drawing.Point(629, 178)
        Me.JobCardsTxt.Name = "JobCardsTxt"
        Me.JobCardsTxt.Size = New System.Drawing.Size(180, 22)
        Me.JobCardsTxt.TabIndex = 115
        Me.JobCardsTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.Teal
        Me.Button12.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button12.FlatAppearance.BorderSize = 0
        Me.Button12.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button12.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button12.ForeColor = System.Drawing.Color.White
        Me.Button12.Location = New System.Drawing.Point(436, 206)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(196, 22)
        Me.Button12.TabIndex = 118
        Me.Button12.Text = "Cost Of Non Imported Deliverynote"
        Me.Button12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button12.UseVisualStyleBackColor = False
        '
        'DeliveryNoteTxt
        '
        Me.DeliveryNoteTxt.Enabled = False
        Me.DeliveryNoteTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.DeliveryNoteTxt.Location = New System.Drawing.Point(629, 206)
        Me.DeliveryNoteTxt.Name = "DeliveryNoteTxt"
        Me.DeliveryNoteTxt.Size = New System.Drawing.Size(180, 22)
        Me.DeliveryNoteTxt.TabIndex = 117
        Me.DeliveryNoteTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.Teal
        Me.Button13.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button13.FlatAppearance.BorderSize = 0
        Me.Button13.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.Button13.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.Button13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button13.ForeColor = System.Drawing.Color.White
        Me.Button13.Location = New System.Drawing.Point(436, 234)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(196, 22)
        Me.Button13.TabIndex = 120
        Me.Button13.Text = "Cost Of Stock Transfer OUT"
        Me.Button13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button13.UseVisualStyleBackColor = False
        '
        'StoTranOutTxt
        '
        Me.StoTranOutTxt.Enabled = False
        Me.StoTranOutTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.StoTranOutTxt.Location = New System.Drawing.Point(629, 234)
        Me.StoTranOutTxt.Name = "StoTranOutTxt"
        Me.StoTranOutTxt.Size = New System.Drawing.Size(180, 22)
        Me.StoTranOutTxt.TabIndex = 119
        Me.StoTranOutTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.Button14.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button14.FlatAppearance.BorderSize = 0
        Me.Button14.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.Button14.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGoldenrod
        Me.Button14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button14.ForeColor = System.Drawing.Color.White
        Me.Button14.Location = New System.Drawing.Point(14, 262)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(196, 23)
        Me.Button14.TabIndex = 121
        Me.Button14.Text = "Total Stock IN Value"
        Me.Button14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button14.UseVisualStyleBackColor = False
        '
        'TotStkinVal
        '
        Me.TotStkinVal.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.TotStkinVal.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.TotStkinVal.FlatAppearance.BorderSize = 0
        Me.TotStkinVal.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.TotStkinVal.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGoldenrod
        Me.TotStkinVal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TotStkinVal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotStkinVal.ForeColor = System.Drawing.Color.White
        Me.TotStkinVal.Location = New System.Drawing.Point(210, 262)
        Me.TotStkinVal.Name = "TotStkinVal"
        Me.TotStkinVal.Size = New System.Drawing.Size(205, 23)
        Me.TotStkinVal.TabIndex = 122
        Me.TotStkinVal.Text = "0"
        Me.TotStkinVal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TotStkinVal.UseVisualStyleBackColor = False
        '
        'TotStockoutVal
        '
        Me.TotStockoutVal.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.TotStockoutVal.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.TotStockoutVal.FlatAppearance.BorderSize = 0
        Me.TotStockoutVal.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.TotStockoutVal.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGoldenrod
        Me.TotStockoutVal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TotStockoutVal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotStockoutVal.ForeColor = System.Drawing.Color.White
        Me.TotStockoutVal.Location = New System.Drawing.Point(632, 262)
        Me.TotStockoutVal.Name = "TotStockoutVal"
        Me.TotStockoutVal.Size = New System.Drawing.Size(205, 23)
        Me.TotStockoutVal.TabIndex = 124
        Me.TotStockoutVal.Text = "0"
        Me.TotStockoutVal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TotStockoutVal.UseVisualStyleBackColor = False
        '
        'Button17
        '
        Me.Button17.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.Button17.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button17.FlatAppearance.BorderSize = 0
        Me.Button17.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.Button17.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGoldenrod
        Me.Button17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button17.ForeColor = System.Drawing.Color.White
        Me.Button17.Location = New System.Drawing.Point(436, 262)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(196, 23)
        Me.Button17.TabIndex = 123
        Me.Button17.Text = "Total Stock Out Value"
        Me.Button17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button17.UseVisualStyleBackColor = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Teal
        Me.Panel2.Controls.Add(Me.Button18)
        Me.Panel2.Controls.Add(Me.TittleHead)
        Me.Panel2.Controls.Add(Me.Button19)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(850, 45)
        Me.Panel2.TabIndex = 333
        '
        'Button18
        '
        Me.Button18.BackColor = System.Drawing.Color.Teal
        Me.Button18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button18.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button18.FlatAppearance.BorderSize = 0
        Me.Button18.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.Button18.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button18.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button18.ForeColor = System.Drawing.Color.White
        Me.Button18.Image = CType(resources.GetObject("Button18.Image"), System.Drawing.Image)
        Me.Button18.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button18.Location = New System.Drawing.Point(11, 4)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(42, 36)
        Me.Button18.TabIndex = 190
        Me.Button18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button18.UseVisualStyleBackColor = False
        '
        'TittleHead
        '
        Me.TittleHead.AutoSize = True
        Me.TittleHead.BackColor = System.Drawing.Color.Transparent
        Me.TittleHead.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TittleHead.ForeColor = System.Drawing.Color.White
        Me.TittleHead.Location = New System.Drawing.Point(60, 12)
        Me.TittleHead.Name = "TittleHead"
        Me.TittleHead.Size = New System.Drawing.Size(119, 24)
        Me.TittleHead.TabIndex = 45
        Me.TittleHead.Text = "Stock Value"
        Me.TittleHead.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button19
        '
        Me.Button19.BackColor = System.Drawing.Color.Teal
        Me.Button19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button19.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button19.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button19.FlatAppearance.BorderSize = 0
        Me.Button19.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button19.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button19.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button19.ForeColor = System.Drawing.Color.White
        Me.Button19.Location = New System.Drawing.Point(756, 0)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(94, 45)
        Me.Button19.TabIndex = 41
        Me.Button19.Text = "X"
        Me.Button19.UseVisualStyleBackColor = False
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape2.BorderColor = System.Drawing.Color.Teal
        Me.RectangleShape2.BorderWidth = 6
        Me.RectangleShape2.Location = New System.Drawing.Point(773, 397)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(57, 14)
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(850, 343)
        Me.ShapeContainer1.TabIndex = 334
        Me.ShapeContainer1.TabStop = False
        '
        'StkValTot
        '
        Me.StkValTot.BackColor = System.Drawing.Color.Teal
        Me.StkValTot.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.StkValTot.FlatAppearance.BorderSize = 0
        Me.StkValTot.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Teal
        Me.StkValTot.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Teal
        Me.StkValTot.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.StkValTot.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StkValTot.ForeColor = System.Drawing.Color.White
        Me.StkValTot.Location = New System.Drawing.Point(14, 291)
        Me.StkValTot.Name = "StkValTot"
        Me.StkValTot.Size = New System.Drawing.Size(590, 39)
        Me.StkValTot.TabIndex = 335
        Me.StkValTot.Text = "0"
        Me.StkValTot.UseVisualStyleBackColor = False
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.Color.Crimson
        Me.Button15.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button15.FlatAppearance.BorderSize = 0
        Me.Button15.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button15.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Button15.ForeColor = System.Drawing.Color.White
        Me.Button15.Location = New System.Drawing.Point(605, 291)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(232, 39)
        Me.Button15.TabIndex = 336
        Me.Button15.Text = "Stock Report >>"
        Me.Button15.UseVisualStyleBackColor = False
        '
        'Button20
        '
        Me.Button20.BackColor = System.Drawing.Color.Crimson
        Me.Button20.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button20.FlatAppearance.BorderSize = 0
        Me.Button20.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button20.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Button20.ForeColor = System.Drawing.Color.White
        Me.Button20.Location = New System.Drawing.Point(809, 94)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(28, 22)
        Me.Button20.TabIndex = 338
        Me.Button20.Text = ">>"
        Me.Button20.UseVisualStyleBackColor = False
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.Color.Crimson
        Me.Button16.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button16.FlatAppearance.BorderSize = 0
        Me.Button16.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button16.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Button16.ForeColor = System.Drawing.Color.White
        Me.Button16.Location = New System.Drawing.Point(387, 94)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(28, 22)
        Me.Button16.TabIndex = 337
        Me.Button16.Text = ">>"
        Me.Button16.UseVisualStyleBackColor = False
        '
        'Button21
        '
        Me.Button21.BackColor = System.Drawing.Color.Crimson
        Me.Button21.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button21.FlatAppearance.BorderSize = 0
        Me.Button21.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button21.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Button21.ForeColor = System.Drawing.Color.White
        Me.Button21.Location = New System.Drawing.Point(387, 122)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(28, 22)
        Me.Button21.TabIndex = 339
        Me.Button21.Text = ">>"
        Me.Button21.UseVisualStyleBackColor = False
        '
        'Button22
        '
        Me.Button22.BackColor = System.Drawing.Color.Crimson
        Me.Button22.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button22.FlatAppearance.BorderSize = 0
        Me.Button22.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button22.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Button22.ForeColor = System.Drawing.Color.White
        Me.Button22.Location = New System.Drawing.Point(387, 178)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(28, 22)
        Me.Button22.TabIndex = 341
        Me.Button22.Text = ">>"
        Me.Button22.UseVisualStyleBackColor = False
        '
        'Button23
        '
        Me.Button23.BackColor = System.Drawing.Color.Crimson
        Me.Button23.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button23.FlatAppearance.BorderSize = 0
        Me.Button23.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button23.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Button23.ForeColor = System.Drawing.Color.White
        Me.Button23.Location = New System.Drawing.Point(387, 150)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(28, 22)
        Me.Button23.TabIndex = 340
        Me.Button23.Text = ">>"
        Me.Button23.UseVisualStyleBackColor = False
        '
        'Button24
        '
        Me.Button24.BackColor = System.Drawing.Color.Crimson
        Me.Button24.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button24.FlatAppearance.BorderSize = 0
        Me.Button24.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button24.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Button24.ForeColor = System.Drawing.Color.White
        Me.Button24.Location = New System.Drawing.Point(387, 234)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(28, 22)
        Me.Button24.TabIndex = 343
        Me.Button24.Text = ">>"
        Me.Button24.UseVisualStyleBackColor = False
        '
        'Button25
        '
        Me.Button25.BackColor = System.Drawing.Color.Crimson
        Me.Button25.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button25.FlatAppearance.BorderSize = 0
        Me.Button25.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button25.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Button25.ForeColor = System.Drawing.Color.White
        Me.Button25.Location = New System.Drawing.Point(387, 206)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(28, 22)
        Me.Button25.TabIndex = 342
        Me.Button25.Text = ">>"
        Me.Button25.UseVisualStyleBackColor = False
        '
        'Button26
        '
        Me.Button26.BackColor = System.Drawing.Color.Crimson
        Me.Button26.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button26.FlatAppearance.BorderSize = 0
        Me.Button26.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button26.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Button26.ForeColor = System.Drawing.Color.White
        Me.Button26.Location = New System.Drawing.Point(809, 234)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(28, 22)
        Me.Button26.TabIndex = 348
        Me.Button26.Text = ">>"
        Me.Button26.UseVisualStyleBackColor = False
        '
        'Button27
        '
        Me.Button27.BackColor = System.Drawing.Color.Crimson
        Me.Button27.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button27.FlatAppearance.BorderSize = 0
        Me.Button27.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button27.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Button27.ForeColor = System.Drawing.Color.White
        Me.Button27.Location = New System.Drawing.Point(809, 206)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(28, 22)
        Me.Button27.TabIndex = 347
        Me.Button27.Text = ">>"
        Me.Button27.UseVisualStyleBackColor = False
        '
        'Button28
        '
        Me.Button28.BackColor = System.Drawing.Color.Crimson
        Me.Button28.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button28.FlatAppearance.BorderSize = 0
        Me.Button28.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button28.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button28.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Button28.ForeColor = System.Drawing.Color.White
        Me.Button28.Location = New System.Drawing.Point(809, 178)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(28, 22)
        Me.Button28.TabIndex = 346
        Me.Button28.Text = ">>"
        Me.Button28.UseVisualStyleBackColor = False
        '
        'Button29
        '
        Me.Button29.BackColor = System.Drawing.Color.Crimson
        Me.Button29.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button29.FlatAppearance.BorderSize = 0
        Me.Button29.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button29.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button29.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Button29.ForeColor = System.Drawing.Color.White
        Me.Button29.Location = New System.Drawing.Point(809, 150)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(28, 22)
        Me.Button29.TabIndex = 345
        Me.Button29.Text = ">>"
        Me.Button29.UseVisualStyleBackColor = False
        '
        'Button30
        '
        Me.Button30.BackColor = System.Drawing.Color.Crimson
        Me.Button30.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button30.FlatAppearance.BorderSize = 0
        Me.Button30.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button30.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button30.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Button30.ForeColor = System.Drawing.Color.White
        Me.Button30.Location = New System.Drawing.Point(809, 122)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(28, 22)
        Me.Button30.TabIndex = 344
        Me.Button30.Text = ">>"
        Me.Button30.UseVisualStyleBackColor = False
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1.Location = New System.Drawing.Point(14, 57)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(126, 20)
        Me.DateTimePicker1.TabIndex = 349
        Me.DateTimePicker1.Value = New Date(1800, 1, 1, 23, 40, 0, 0)
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker2.Location = New System.Drawing.Point(151, 57)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(145, 20)
        Me.DateTimePicker2.TabIndex = 350
        '
        'Button31
        '
        Me.Button31.BackColor = System.Drawing.Color.Crimson
        Me.Button31.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button31.FlatAppearance.BorderSize = 0
        Me.Button31.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button31.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button31.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Button31.ForeColor = System.Drawing.Color.White
        Me.Button31.Location = New System.Drawing.Point(305, 57)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(79, 20)
        Me.Button31.TabIndex = 351
        Me.Button31.Text = "Show"
        Me.Button31.UseVisualStyleBackColor = False
        '
        'StockValueFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(850, 343)
        Me.Controls.Add(Me.Button31)
        Me.Controls.Add(Me.DateTimePicker2)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.Button26)
        Me.Controls.Add(Me.Button27)
        Me.Controls.Add(Me.Button28)
        Me.Controls.Add(Me.Button29)
        Me.Controls.Add(Me.Button30)
        Me.Controls.Add(Me.Button24)
        Me.Controls.Add(Me.Button25)
        Me.Controls.Add(Me.Button22)
        Me.Controls.Add(Me.Button23)
        Me.Controls.Add(Me.Button21)
        Me.Controls.Add(Me.Button20)
        Me.Controls.Add(Me.PurchaseTot)
        Me.Controls.Add(Me.Button16)
        Me.Controls.Add(Me.Button15)
        Me.Controls.Add(Me.StkValTot)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.TotStockoutVal)
        Me.Controls.Add(Me.Button17)
        Me.Controls.Add(Me.TotStkinVal)
        Me.Controls.Add(Me.Button14)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.StoTranOutTxt)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.DeliveryNoteTxt)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.JobCardsTxt)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.StockOutTxt)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.PurchasertnTxt)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.ReceiptNotes)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.StockTransferInTxt)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.StockInTxt)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.OpeningStkTxt)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.SalesRtnTxt)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.SalesAmtTxt)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "StockValueFrm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "StockValueFrm"
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents SalesAmtTxt As TextBox
    Friend WithEvents Button2 As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents SalesRtnTxt As TextBox
    Friend WithEvents Button4 As Button
    Friend WithEvents PurchaseTot As TextBox
    Friend WithEvents Button5 As Button
    Friend WithEvents OpeningStkTxt As TextBox
    Friend WithEvents Button6 As Button
    Friend WithEvents StockInTxt As TextBox
    Friend WithEvents Button7 As Button
    Friend WithEvents StockTransferInTxt As TextBox
    Friend WithEvents Button8 As Button
    Friend WithEvents ReceiptNotes As TextBox
    Friend WithEvents Button9 As Button
    Friend WithEvents PurchasertnTxt As TextBox
    Friend WithEvents Button10 As Button
    Friend WithEvents StockOutTxt As TextBox
    Friend WithEvents Button11 As Button
    Friend WithEvents JobCardsTxt As TextBox
    Friend WithEvents Button12 As Button
    Friend WithEvents DeliveryNoteTxt As TextBox
    Friend WithEvents Button13 As Button
    Friend WithEvents StoTranOutTxt As TextBox
    Friend WithEvents Button14 As Button
    Friend WithEvents TotStkinVal As Button
    Friend WithEvents TotStockoutVal As Button
    Friend WithEvents Button17 As Button
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Button18 As Button
    Friend WithEvents TittleHead As Label
    Friend WithEvents Button19 As Button
    Friend WithEvents RectangleShape2 As PowerPacks.RectangleShape
    Friend WithEvents ShapeContainer1 As PowerPacks.ShapeContainer
    Friend WithEvents StkValTot As Button
    Friend WithEvents Button15 As Button
    Friend WithEvents Button20 As Button
    Friend WithEvents Button16 As Button
    Friend WithEvents Button21 As Button
    Friend WithEvents Button22 As Button
    Friend WithEvents Button23 As Button
    Friend WithEvents Button24 As Button
    Friend WithEvents Button25 As Button
    Friend WithEvents Button26 As Button
    Friend WithEvents Button27 As Button
    Friend WithEvents Button28 As Button
    Friend WithEvents Button29 As Button
    Friend WithEvents Button30 As Button
    Friend WithEvents DateTimePicker1 As DateTimePicker
    Friend WithEvents DateTimePicker2 As DateTimePicker
    Friend WithEvents Button31 As Button
End Class
