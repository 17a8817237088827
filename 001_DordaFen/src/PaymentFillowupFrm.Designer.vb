<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PaymentFillowupFrm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PaymentFillowupFrm))
        Me.PayMessageLBL = New System.Windows.Forms.Label()
        Me.NoteLBL = New System.Windows.Forms.Label()
        Me.PaymentTittleLBL = New System.Windows.Forms.Label()
        Me.PendingAmtLBL = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.CloseBtn = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PayMessageLBL
        '
        Me.PayMessageLBL.AutoSize = True
        Me.PayMessageLBL.Location = New System.Drawing.Point(510, 230)
        Me.PayMessageLBL.Name = "PayMessageLBL"
        Me.PayMessageLBL.Size = New System.Drawing.Size(50, 13)
        Me.PayMessageLBL.TabIndex = 421
        Me.PayMessageLBL.Text = "Message"
        '
        'NoteLBL
        '
        Me.NoteLBL.BackColor = System.Drawing.Color.White
        Me.NoteLBL.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoteLBL.Location = New System.Drawing.Point(22, 136)
        Me.NoteLBL.Name = "NoteLBL"
        Me.NoteLBL.Size = New System.Drawing.Size(445, 201)
        Me.NoteLBL.TabIndex = 422
        Me.NoteLBL.Text = "Note"
        Me.NoteLBL.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'PaymentTittleLBL
        '
        Me.PaymentTittleLBL.BackColor = System.Drawing.Color.White
        Me.PaymentTittleLBL.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaymentTittleLBL.Location = New System.Drawing.Point(21, 90)
        Me.PaymentTittleLBL.Name = "PaymentTittleLBL"
        Me.PaymentTittleLBL.Size = New System.Drawing.Size(446, 33)
        Me.PaymentTittleLBL.TabIndex = 423
        Me.PaymentTittleLBL.Text = "PaymentTittle"
        Me.PaymentTittleLBL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PendingAmtLBL
        '
        Me.PendingAmtLBL.BackColor = System.Drawing.Color.White
        Me.PendingAmtLBL.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PendingAmtLBL.Location = New System.Drawing.Point(22, 372)
        Me.PendingAmtLBL.Name = "PendingAmtLBL"
        Me.PendingAmtLBL.Size = New System.Drawing.Size(445, 72)
        Me.PendingAmtLBL.TabIndex = 424
        Me.PendingAmtLBL.Text = "100"
        Me.PendingAmtLBL.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.CloseBtn)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(492, 47)
        Me.Panel1.TabIndex = 425
        '
        'CloseBtn
        '
        Me.CloseBtn.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.CloseBtn.Dock = System.Windows.Forms.DockStyle.Right
        Me.CloseBtn.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.CloseBtn.FlatAppearance.BorderSize = 0
        Me.CloseBtn.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.ActiveBorder
        Me.CloseBtn.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ActiveBorder
        Me.CloseBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CloseBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloseBtn.ForeColor = System.Drawing.Color.Black
        Me.CloseBtn.Location = New System.Drawing.Point(408, 0)
        Me.CloseBtn.Name = "CloseBtn"
        Me.CloseBtn.Size = New System.Drawing.Size(84, 47)
        Me.CloseBtn.TabIndex = 393
        Me.CloseBtn.Text = "X"
        Me.CloseBtn.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(119, 25)
        Me.Label1.TabIndex = 426
        Me.Label1.Text = "Notification"
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape2.BorderColor = System.Drawing.SystemColors.ActiveCaption
        Me.RectangleShape2.BorderWidth = 6
        Me.RectangleShape2.Location = New System.Drawing.Point(2, 45)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(487, 416)
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(492, 465)
        Me.ShapeContainer1.TabIndex = 426
        Me.ShapeContainer1.TabStop = False
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(22, 346)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(445, 23)
        Me.Label2.TabIndex = 427
        Me.Label2.Text = "Due Amount"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'PaymentFillowupFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(492, 465)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.PendingAmtLBL)
        Me.Controls.Add(Me.PaymentTittleLBL)
        Me.Controls.Add(Me.NoteLBL)
        Me.Controls.Add(Me.PayMessageLBL)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "PaymentFillowupFrm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PaymentFillowupFrm"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PayMessageLBL As Label
    Friend WithEvents NoteLBL As Label
    Friend WithEvents PaymentTittleLBL As Label
    Friend WithEvents PendingAmtLBL As Label
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Label1 As Label
    Friend WithEvents CloseBtn As Button
    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents Label2 As Label
End Class
