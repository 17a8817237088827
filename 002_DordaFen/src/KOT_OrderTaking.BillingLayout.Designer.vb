' Controls of the KOT screen that only 001's copy of this class has (001_DordaFen/src/
' KOT_OrderTaking.OlderBillingFields.Designer.vb and KOT_OrderTaking.vb declare them), placed in this copy's layout:
' the order view and billing strip under the order items on GetStartTab, the order total under the
' items being ordered, one button panel on each of the Delivery, Takeaway, Drive-through and
' Platforms tabs, the two permission texts with the other data fields on DataTab, and the button
' that opens the tables and counters (KOT_OrderSectionFrm) under Save on KotSettingsTab.
Namespace Global.DordaFen
Partial Public Class KOT_OrderTaking
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
        InitializeBillingLayout()
    End Sub

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeBillingLayout()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.Total2LBL = New System.Windows.Forms.Label()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.CustomerPOSBtn = New System.Windows.Forms.Button()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.BilltoSelectedBtn = New System.Windows.Forms.Button()
        Me.BilltoAll = New System.Windows.Forms.Button()
        Me.TotalAmtLBL = New System.Windows.Forms.Label()
        Me.DeliveryLayoutPanel = New System.Windows.Forms.FlowLayoutPanel()
        Me.TakeawayFlowLayoutPanel = New System.Windows.Forms.FlowLayoutPanel()
        Me.DriveThroughFlowLayoutPanel = New System.Windows.Forms.FlowLayoutPanel()
        Me.PlatformsFlowLayoutPanel = New System.Windows.Forms.FlowLayoutPanel()
        Me.CancelOrderPerText = New System.Windows.Forms.TextBox()
        Me.TableShifPerTxt = New System.Windows.Forms.TextBox()
        Me.SectionBtn = New System.Windows.Forms.Button()
        Me.GetStartTab.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.DataTab.SuspendLayout()
        Me.SuspendLayout()
        '
        'GetStartTab
        '
        Me.GetStartTab.Controls.Add(Me.Panel10)
        Me.GetStartTab.Controls.Add(Me.Panel11)
        Me.GetStartTab.Controls.Add(Me.Panel12)
        '
        'Panel10
        '
        Me.Panel10.Controls.Add(Me.Total2LBL)
        Me.Panel10.Controls.Add(Me.RadioButton2)
        Me.Panel10.Controls.Add(Me.RadioButton1)
        Me.Panel10.Location = New System.Drawing.Point(3, 455)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(638, 36)
        Me.Panel10.TabIndex = 418
        '
        'RadioButton1
        '
        Me.RadioButton1.Dock = System.Windows.Forms.DockStyle.Left
        Me.RadioButton1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton1.Location = New System.Drawing.Point(0, 0)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(200, 36)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.Text = "View All Orders"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.Dock = System.Windows.Forms.DockStyle.Left
        Me.RadioButton2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton2.Location = New System.Drawing.Point(200, 0)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(250, 36)
        Me.RadioButton2.TabIndex = 1
        Me.RadioButton2.Text = "View Order No. : "
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'Total2LBL
        '
        Me.Total2LBL.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Total2LBL.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Total2LBL.Location = New System.Drawing.Point(450, 0)
        Me.Total2LBL.Name = "Total2LBL"
        Me.Total2LBL.Size = New System.Drawing.Size(188, 36)
        Me.Total2LBL.TabIndex = 2
        Me.Total2LBL.Text = "0.000"
        Me.Total2LBL.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel11
        '
        Me.Panel11.Controls.Add(Me.CustomerPOSBtn)
        Me.Panel11.Location = New System.Drawing.Point(3, 497)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(638, 50)
        Me.Panel11.TabIndex = 419
        '
        'CustomerPOSBtn
        '
        Me.CustomerPOSBtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(13, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.CustomerPOSBtn.Dock = System.Windows.Forms.DockStyle.Left
        Me.CustomerPOSBtn.FlatAppearance.BorderSize = 0
        Me.CustomerPOSBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.CustomerPOSBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CustomerPOSBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CustomerPOSBtn.ForeColor = System.Drawing.Color.White
        Me.CustomerPOSBtn.Location = New System.Drawing.Point(0, 0)
        Me.CustomerPOSBtn.Name = "CustomerPOSBtn"
        Me.CustomerPOSBtn.Size = New System.Drawing.Size(200, 50)
        Me.CustomerPOSBtn.TabIndex = 0
        Me.CustomerPOSBtn.Text = "Customer"
        Me.CustomerPOSBtn.UseVisualStyleBackColor = False
        '
        'Panel12
        '
        Me.Panel12.Controls.Add(Me.BilltoAll)
        Me.Panel12.Controls.Add(Me.BilltoSelectedBtn)
        Me.Panel12.Location = New System.Drawing.Point(3, 553)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(638, 70)
        Me.Panel12.TabIndex = 420
        '
        'BilltoSelectedBtn
        '
        Me.BilltoSelectedBtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(13, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.BilltoSelectedBtn.Dock = System.Windows.Forms.DockStyle.Left
        Me.BilltoSelectedBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BilltoSelectedBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.BilltoSelectedBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BilltoSelectedBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BilltoSelectedBtn.ForeColor = System.Drawing.Color.White
        Me.BilltoSelectedBtn.Location = New System.Drawing.Point(0, 0)
        Me.BilltoSelectedBtn.Name = "BilltoSelectedBtn"
        Me.BilltoSelectedBtn.Size = New System.Drawing.Size(319, 70)
        Me.BilltoSelectedBtn.TabIndex = 0
        Me.BilltoSelectedBtn.Text = "Bill Selected Order"
        Me.BilltoSelectedBtn.UseVisualStyleBackColor = False
        '
        'BilltoAll
        '
        Me.BilltoAll.BackColor = System.Drawing.Color.FromArgb(CType(CType(13, Byte), Integer), CType(CType(7, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.BilltoAll.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BilltoAll.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BilltoAll.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.BilltoAll.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BilltoAll.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BilltoAll.ForeColor = System.Drawing.Color.White
        Me.BilltoAll.Location = New System.Drawing.Point(319, 0)
        Me.BilltoAll.Name = "BilltoAll"
        Me.BilltoAll.Size = New System.Drawing.Size(319, 70)
        Me.BilltoAll.TabIndex = 1
        Me.BilltoAll.Text = "Bill All Orders"
        Me.BilltoAll.UseVisualStyleBackColor = False
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.TotalAmtLBL)
        '
        'TotalAmtLBL
        '
        Me.TotalAmtLBL.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalAmtLBL.Location = New System.Drawing.Point(85, 399)
        Me.TotalAmtLBL.Name = "TotalAmtLBL"
        Me.TotalAmtLBL.Size = New System.Drawing.Size(239, 30)
        Me.TotalAmtLBL.TabIndex = 22488
        Me.TotalAmtLBL.Text = "0.000"
        Me.TotalAmtLBL.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DeliveryTab
        '
        Me.DeliveryTab.Controls.Add(Me.DeliveryLayoutPanel)
        '
        'DeliveryLayoutPanel
        '
        Me.DeliveryLayoutPanel.AutoScroll = True
        Me.DeliveryLayoutPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DeliveryLayoutPanel.Location = New System.Drawing.Point(3, 3)
        Me.DeliveryLayoutPanel.Name = "DeliveryLayoutPanel"
        Me.DeliveryLayoutPanel.Size = New System.Drawing.Size(967, 765)
        Me.DeliveryLayoutPanel.TabIndex = 0
        '
        'TakeAwayTab
        '
        Me.TakeAwayTab.Controls.Add(Me.TakeawayFlowLayoutPanel)
        '
        'TakeawayFlowLayoutPanel
        '
        Me.TakeawayFlowLayoutPanel.AutoScroll = True
        Me.TakeawayFlowLayoutPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TakeawayFlowLayoutPanel.Location = New System.Drawing.Point(3, 3)
        Me.TakeawayFlowLayoutPanel.Name = "TakeawayFlowLayoutPanel"
        Me.TakeawayFlowLayoutPanel.Size = New System.Drawing.Size(967, 765)
        Me.TakeawayFlowLayoutPanel.TabIndex = 0
        '
        'DriveTrhroughTab
        '
        Me.DriveTrhroughTab.Controls.Add(Me.DriveThroughFlowLayoutPanel)
        '
        'DriveThroughFlowLayoutPanel
        '
        Me.DriveThroughFlowLayoutPanel.AutoScroll = True
        Me.DriveThroughFlowLayoutPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DriveThroughFlowLayoutPanel.Location = New System.Drawing.Point(3, 3)
        Me.DriveThroughFlowLayoutPanel.Name = "DriveThroughFlowLayoutPanel"
        Me.DriveThroughFlowLayoutPanel.Size = New System.Drawing.Size(967, 765)
        Me.DriveThroughFlowLayoutPanel.TabIndex = 0
        '
        'PlatformsTab
        '
        Me.PlatformsTab.Controls.Add(Me.PlatformsFlowLayoutPanel)
        '
        'PlatformsFlowLayoutPanel
        '
        Me.PlatformsFlowLayoutPanel.AutoScroll = True
        Me.PlatformsFlowLayoutPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PlatformsFlowLayoutPanel.Location = New System.Drawing.Point(3, 3)
        Me.PlatformsFlowLayoutPanel.Name = "PlatformsFlowLayoutPanel"
        Me.PlatformsFlowLayoutPanel.Size = New System.Drawing.Size(967, 765)
        Me.PlatformsFlowLayoutPanel.TabIndex = 0
        '
        'DataTab
        '
        Me.DataTab.Controls.Add(Me.CancelOrderPerText)
        Me.DataTab.Controls.Add(Me.TableShifPerTxt)
        '
        'CancelOrderPerText
        '
        Me.CancelOrderPerText.Location = New System.Drawing.Point(493, 355)
        Me.CancelOrderPerText.Name = "CancelOrderPerText"
        Me.CancelOrderPerText.Size = New System.Drawing.Size(100, 20)
        Me.CancelOrderPerText.TabIndex = 22490
        '
        'TableShifPerTxt
        '
        Me.TableShifPerTxt.Location = New System.Drawing.Point(493, 381)
        Me.TableShifPerTxt.Name = "TableShifPerTxt"
        Me.TableShifPerTxt.Size = New System.Drawing.Size(100, 20)
        Me.TableShifPerTxt.TabIndex = 22491
        '
        'SectionBtn
        '
        Me.KotSettingsTab.Controls.Add(Me.SectionBtn)
        Me.SectionBtn.BackColor = System.Drawing.Color.Teal
        Me.SectionBtn.FlatAppearance.BorderSize = 0
        Me.SectionBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SectionBtn.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.SectionBtn.ForeColor = System.Drawing.Color.White
        Me.SectionBtn.Location = New System.Drawing.Point(145, 436)
        Me.SectionBtn.Name = "SectionBtn"
        Me.SectionBtn.Size = New System.Drawing.Size(260, 29)
        Me.SectionBtn.Text = "Tables And Counters"
        Me.SectionBtn.UseVisualStyleBackColor = False
        Me.Panel10.ResumeLayout(False)
        Me.Panel11.ResumeLayout(False)
        Me.Panel12.ResumeLayout(False)
        Me.GetStartTab.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.DataTab.ResumeLayout(False)
        Me.DataTab.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents Total2LBL As System.Windows.Forms.Label
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents CustomerPOSBtn As System.Windows.Forms.Button
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents BilltoSelectedBtn As System.Windows.Forms.Button
    Friend WithEvents BilltoAll As System.Windows.Forms.Button
    Friend WithEvents TotalAmtLBL As System.Windows.Forms.Label
    Friend WithEvents DeliveryLayoutPanel As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents TakeawayFlowLayoutPanel As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents DriveThroughFlowLayoutPanel As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents PlatformsFlowLayoutPanel As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents CancelOrderPerText As System.Windows.Forms.TextBox
    Friend WithEvents TableShifPerTxt As System.Windows.Forms.TextBox
    Friend WithEvents SectionBtn As System.Windows.Forms.Button
End Class
End Namespace
