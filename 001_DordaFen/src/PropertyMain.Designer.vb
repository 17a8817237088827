<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class PropertyMain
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PropertyMain))
        Me.close2 = New System.Windows.Forms.Button()
        Me.SearchBtnn = New System.Windows.Forms.Button()
        Me.ItemSearchModeComboBox = New System.Windows.Forms.ComboBox()
        Me.SearchText2 = New System.Windows.Forms.TextBox()
        Me.Button29 = New System.Windows.Forms.Button()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.NotesBtn = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.SMSBtn = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.refreshBtn = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.inProgressBtn = New System.Windows.Forms.Button()
        Me.completedcount = New System.Windows.Forms.Button()
        Me.DeleteBtn = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.EditBtn = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.NewBtn = New System.Windows.Forms.Button()
        Me.inprogresscount = New System.Windows.Forms.Button()
        Me.CompletedBtn = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button27 = New System.Windows.Forms.Button()
        Me.pendingcound = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.returnedcount = New System.Windows.Forms.Button()
        Me.PendingBtn = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.ReturnedBtn = New System.Windows.Forms.Button()
        Me.Panel5.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.SuspendLayout()
        '
        'close2
        '
        Me.close2.BackColor = System.Drawing.Color.Crimson
        Me.close2.Dock = System.Windows.Forms.DockStyle.Right
        Me.close2.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.close2.FlatAppearance.BorderSize = 0
        Me.close2.FlatAppearance.CheckedBackColor = System.Drawing.Color.Peru
        Me.close2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.close2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.close2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.close2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.close2.ForeColor = System.Drawing.Color.White
        Me.close2.Image = CType(resources.GetObject("close2.Image"), System.Drawing.Image)
        Me.close2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.close2.Location = New System.Drawing.Point(1155, 0)
        Me.close2.Name = "close2"
        Me.close2.Size = New System.Drawing.Size(95, 56)
        Me.close2.TabIndex = 726
        Me.close2.Text = "CLOSE"
        Me.close2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.close2.UseVisualStyleBackColor = False
        '
        'SearchBtnn
        '
        Me.SearchBtnn.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.SearchBtnn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SearchBtnn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.SearchBtnn.FlatAppearance.BorderSize = 0
        Me.SearchBtnn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.SearchBtnn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.SearchBtnn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SearchBtnn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchBtnn.ForeColor = System.Drawing.Color.White
        Me.SearchBtnn.Location = New System.Drawing.Point(574, 12)
        Me.SearchBtnn.Name = "SearchBtnn"
        Me.SearchBtnn.Size = New System.Drawing.Size(71, 32)
        Me.SearchBtnn.TabIndex = 754
        Me.SearchBtnn.Text = "Search"
        Me.SearchBtnn.UseVisualStyleBackColor = False
        '
        'ItemSearchModeComboBox
        '
        Me.ItemSearchModeComboBox.BackColor = System.Drawing.Color.LightGray
        Me.ItemSearchModeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ItemSearchModeComboBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ItemSearchModeComboBox.ForeColor = System.Drawing.Color.Black
        Me.ItemSearchModeComboBox.FormattingEnabled = True
        Me.ItemSearchModeComboBox.Items.AddRange(New Object() {"Project No Search", "Job Reference Search", "Description Search", "Reference Search", "Customer Search", "Customer Mob Search", "Supervisor Search", "Assigned Person Search"})
        Me.ItemSearchModeComboBox.Location = New System.Drawing.Point(429, 17)
        Me.ItemSearchModeComboBox.Name = "ItemSearchModeComboBox"
        Me.ItemSearchModeComboBox.Size = New System.Drawing.Size(139, 21)
        Me.ItemSearchModeComboBox.TabIndex = 752
        '
        'SearchText2
        '
        Me.SearchText2.BackColor = System.Drawing.Color.LightGray
        Me.SearchText2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SearchText2.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchText2.ForeColor = System.Drawing.Color.Black
        Me.SearchText2.Location = New System.Drawing.Point(51, 14)
        Me.SearchText2.Name = "SearchText2"
        Me.SearchText2.Size = New System.Drawing.Size(522, 28)
        Me.SearchText2.TabIndex = 751
        '
        'Button29
        '
        Me.Button29.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Button29.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button29.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button29.FlatAppearance.BorderSize = 0
        Me.Button29.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkSlateGray
        Me.Button29.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkSlateGray
        Me.Button29.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button29.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button29.ForeColor = System.Drawing.Color.Teal
        Me.Button29.Image = CType(resources.GetObject("Button29.Image"), System.Drawing.Image)
        Me.Button29.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button29.Location = New System.Drawing.Point(9, 12)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(566, 32)
        Me.Button29.TabIndex = 753
        Me.Button29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button29.UseVisualStyleBackColor = False
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.close2)
        Me.Panel5.Controls.Add(Me.SearchBtnn)
        Me.Panel5.Controls.Add(Me.ItemSearchModeComboBox)
        Me.Panel5.Controls.Add(Me.SearchText2)
        Me.Panel5.Controls.Add(Me.Button29)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel5.Location = New System.Drawing.Point(0, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(1250, 56)
        Me.Panel5.TabIndex = 819
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.Button14)
        Me.Panel7.Controls.Add(Me.NotesBtn)
        Me.Panel7.Controls.Add(Me.Button15)
        Me.Panel7.Controls.Add(Me.SMSBtn)
        Me.Panel7.Controls.Add(Me.Button2)
        Me.Panel7.Controls.Add(Me.Button9)
        Me.Panel7.Controls.Add(Me.refreshBtn)
        Me.Panel7.Controls.Add(Me.Button5)
        Me.Panel7.Controls.Add(Me.inProgressBtn)
        Me.Panel7.Controls.Add(Me.completedcount)
        Me.Panel7.Controls.Add(Me.DeleteBtn)
        Me.Panel7.Controls.Add(Me.Button11)
        Me.Panel7.Controls.Add(Me.EditBtn)
        Me.Panel7.Controls.Add(Me.Button4)
        Me.Panel7.Controls.Add(Me.NewBtn)
        Me.Panel7.Controls.Add(Me.inprogresscount)
        Me.Panel7.Controls.Add(Me.CompletedBtn)
        Me.Panel7.Controls.Add(Me.Button12)
        Me.Panel7.Controls.Add(Me.Button8)
        Me.Panel7.Controls.Add(Me.Button27)
        Me.Panel7.Controls.Add(Me.pendingcound)
        Me.Panel7.Controls.Add(Me.Button13)
        Me.Panel7.Controls.Add(Me.Button7)
        Me.Panel7.Controls.Add(Me.returnedcount)
        Me.Panel7.Controls.Add(Me.PendingBtn)
        Me.Panel7.Controls.Add(Me.Button6)
        Me.Panel7.Controls.Add(Me.ReturnedBtn)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel7.Location = New System.Drawing.Point(0, 56)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(267, 685)
        Me.Panel7.TabIndex = 820
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.Color.DarkBlue
        Me.Button14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button14.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button14.FlatAppearance.BorderSize = 0
        Me.Button14.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.Button14.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button14.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.Button14.ForeColor = System.Drawing.Color.White
        Me.Button14.Image = CType(resources.GetObject("Button14.Image"), System.Drawing.Image)
        Me.Button14.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button14.Location = New System.Drawing.Point(200, 404)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(58, 55)
        Me.Button14.TabIndex = 788
        Me.Button14.Text = "Print"
        Me.Button14.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button14.UseVisualStyleBackColor = False
        '
        'NotesBtn
        '
        Me.NotesBtn.BackColor = System.Drawing.Color.MediumVioletRed
        Me.NotesBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.NotesBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.NotesBtn.FlatAppearance.BorderSize = 0
        Me.NotesBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.NotesBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.NotesBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.NotesBtn.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.NotesBtn.ForeColor = System.Drawing.Color.White
        Me.NotesBtn.Image = CType(resources.GetObject("NotesBtn.Image"), System.Drawing.Image)
        Me.NotesBtn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.NotesBtn.Location = New System.Drawing.Point(73, 404)
        Me.NotesBtn.Name = "NotesBtn"
        Me.NotesBtn.Size = New System.Drawing.Size(58, 55)
        Me.NotesBtn.TabIndex = 790
        Me.NotesBtn.Text = "Notes"
        Me.NotesBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.NotesBtn.UseVisualStyleBackColor = False
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Button15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button15.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button15.FlatAppearance.BorderSize = 0
        Me.Button15.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.Button15.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button15.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.Button15.ForeColor = System.Drawing.Color.White
        Me.Button15.Image = CType(resources.GetObject("Button15.Image"), System.Drawing.Image)
        Me.Button15.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button15.Location = New System.Drawing.Point(137, 404)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(58, 55)
        Me.Button15.TabIndex = 787
        Me.Button15.Text = "Attach"
        Me.Button15.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button15.UseVisualStyleBackColor = False
        '
        'SMSBtn
        '
        Me.SMSBtn.BackColor = System.Drawing.Color.DarkMagenta
        Me.SMSBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SMSBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.SMSBtn.FlatAppearance.BorderSize = 0
        Me.SMSBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.SMSBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.SMSBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SMSBtn.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.SMSBtn.ForeColor = System.Drawing.Color.White
        Me.SMSBtn.Image = CType(resources.GetObject("SMSBtn.Image"), System.Drawing.Image)
        Me.SMSBtn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SMSBtn.Location = New System.Drawing.Point(9, 404)
        Me.SMSBtn.Name = "SMSBtn"
        Me.SMSBtn.Size = New System.Drawing.Size(58, 55)
        Me.SMSBtn.TabIndex = 791
        Me.SMSBtn.Text = "SMS"
        Me.SMSBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.SMSBtn.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Indigo
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.Indigo
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatAppearance.CheckedBackColor = System.Drawing.Color.Purple
        Me.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Indigo
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Indigo
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(9, 8)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(249, 24)
        Me.Button2.TabIndex = 793
        Me.Button2.Text = "Vacent"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.Olive
        Me.Button9.FlatAppearance.BorderColor = System.Drawing.Color.Olive
        Me.Button9.FlatAppearance.BorderSize = 0
        Me.Button9.FlatAppearance.CheckedBackColor = System.Drawing.Color.Purple
        Me.Button9.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Button9.ForeColor = System.Drawing.Color.White
        Me.Button9.Location = New System.Drawing.Point(9, 299)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(89, 26)
        Me.Button9.TabIndex = 817
        Me.Button9.Text = "61 - 90 Days"
        Me.Button9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button9.UseVisualStyleBackColor = False
        '
        'refreshBtn
        '
        Me.refreshBtn.BackColor = System.Drawing.Color.DarkOliveGreen
        Me.refreshBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.refreshBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.refreshBtn.FlatAppearance.BorderSize = 0
        Me.refreshBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.refreshBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.refreshBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.refreshBtn.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.refreshBtn.ForeColor = System.Drawing.Color.White
        Me.refreshBtn.Image = CType(resources.GetObject("refreshBtn.Image"), System.Drawing.Image)
        Me.refreshBtn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.refreshBtn.Location = New System.Drawing.Point(200, 343)
        Me.refreshBtn.Name = "refreshBtn"
        Me.refreshBtn.Size = New System.Drawing.Size(58, 55)
        Me.refreshBtn.TabIndex = 789
        Me.refreshBtn.Text = "Fresh"
        Me.refreshBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.refreshBtn.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.DarkOliveGreen
        Me.Button5.FlatAppearance.BorderColor = System.Drawing.Color.DarkOliveGreen
        Me.Button5.FlatAppearance.BorderSize = 0
        Me.Button5.FlatAppearance.CheckedBackColor = System.Drawing.Color.Purple
        Me.Button5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkOliveGreen
        Me.Button5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkOliveGreen
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.White
        Me.Button5.Location = New System.Drawing.Point(9, 221)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(249, 24)
        Me.Button5.TabIndex = 796
        Me.Button5.Text = "Expiring Leases"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'inProgressBtn
        '
        Me.inProgressBtn.BackColor = System.Drawing.Color.ForestGreen
        Me.inProgressBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.inProgressBtn.FlatAppearance.BorderSize = 0
        Me.inProgressBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Purple
        Me.inProgressBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.inProgressBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.inProgressBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.inProgressBtn.ForeColor = System.Drawing.Color.White
        Me.inProgressBtn.Image = CType(resources.GetObject("inProgressBtn.Image"), System.Drawing.Image)
        Me.inProgressBtn.Location = New System.Drawing.Point(216, 103)
        Me.inProgressBtn.Name = "inProgressBtn"
        Me.inProgressBtn.Size = New System.Drawing.Size(42, 41)
        Me.inProgressBtn.TabIndex = 792
        Me.inProgressBtn.UseVisualStyleBackColor = False
        '
        'completedcount
        '
        Me.completedcount.BackColor = System.Drawing.Color.Olive
        Me.completedcount.FlatAppearance.BorderColor = System.Drawing.Color.Olive
        Me.completedcount.FlatAppearance.BorderSize = 0
        Me.completedcount.FlatAppearance.CheckedBackColor = System.Drawing.Color.Purple
        Me.completedcount.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.completedcount.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.completedcount.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.completedcount.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.completedcount.ForeColor = System.Drawing.Color.White
        Me.completedcount.Location = New System.Drawing.Point(98, 245)
        Me.completedcount.Name = "completedcount"
        Me.completedcount.Size = New System.Drawing.Size(118, 26)
        Me.completedcount.TabIndex = 797
        Me.completedcount.Text = "0"
        Me.completedcount.UseVisualStyleBackColor = False
        '
        'DeleteBtn
        '
        Me.DeleteBtn.BackColor = System.Drawing.Color.DarkRed
        Me.DeleteBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.DeleteBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.DeleteBtn.FlatAppearance.BorderSize = 0
        Me.DeleteBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.DeleteBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.DeleteBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DeleteBtn.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.DeleteBtn.ForeColor = System.Drawing.Color.White
        Me.DeleteBtn.Image = CType(resources.GetObject("DeleteBtn.Image"), System.Drawing.Image)
        Me.DeleteBtn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.DeleteBtn.Location = New System.Drawing.Point(137, 343)
        Me.DeleteBtn.Name = "DeleteBtn"
        Me.DeleteBtn.Size = New System.Drawing.Size(58, 55)
        Me.DeleteBtn.TabIndex = 720
        Me.DeleteBtn.Text = "Delete"
        Me.DeleteBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.DeleteBtn.UseVisualStyleBackColor = False
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.Olive
        Me.Button11.FlatAppearance.BorderColor = System.Drawing.Color.Olive
        Me.Button11.FlatAppearance.BorderSize = 0
        Me.Button11.FlatAppearance.CheckedBackColor = System.Drawing.Color.Purple
        Me.Button11.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button11.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button11.ForeColor = System.Drawing.Color.White
        Me.Button11.Location = New System.Drawing.Point(98, 299)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(118, 26)
        Me.Button11.TabIndex = 815
        Me.Button11.Text = "0"
        Me.Button11.UseVisualStyleBackColor = False
        '
        'EditBtn
        '
        Me.EditBtn.BackColor = System.Drawing.Color.Indigo
        Me.EditBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.EditBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.EditBtn.FlatAppearance.BorderSize = 0
        Me.EditBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.EditBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.EditBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.EditBtn.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.EditBtn.ForeColor = System.Drawing.Color.White
        Me.EditBtn.Image = CType(resources.GetObject("EditBtn.Image"), System.Drawing.Image)
        Me.EditBtn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.EditBtn.Location = New System.Drawing.Point(73, 343)
        Me.EditBtn.Name = "EditBtn"
        Me.EditBtn.Size = New System.Drawing.Size(58, 55)
        Me.EditBtn.TabIndex = 719
        Me.EditBtn.Text = "Update"
        Me.EditBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.EditBtn.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Olive
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.Olive
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatAppearance.CheckedBackColor = System.Drawing.Color.Purple
        Me.Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(9, 245)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(89, 26)
        Me.Button4.TabIndex = 811
        Me.Button4.Text = "< 30 Days"
        Me.Button4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button4.UseVisualStyleBackColor = False
        '
        'NewBtn
        '
        Me.NewBtn.BackColor = System.Drawing.Color.DarkGreen
        Me.NewBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.NewBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.NewBtn.FlatAppearance.BorderSize = 0
        Me.NewBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.NewBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.NewBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.NewBtn.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.NewBtn.ForeColor = System.Drawing.Color.White
        Me.NewBtn.Image = CType(resources.GetObject("NewBtn.Image"), System.Drawing.Image)
        Me.NewBtn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.NewBtn.Location = New System.Drawing.Point(9, 343)
        Me.NewBtn.Name = "NewBtn"
        Me.NewBtn.Size = New System.Drawing.Size(58, 55)
        Me.NewBtn.TabIndex = 718
        Me.NewBtn.Text = "New"
        Me.NewBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.NewBtn.UseVisualStyleBackColor = False
        '
        'inprogresscount
        '
        Me.inprogresscount.BackColor = System.Drawing.Color.ForestGreen
        Me.inprogresscount.FlatAppearance.BorderColor = System.Drawing.Color.ForestGreen
        Me.inprogresscount.FlatAppearance.BorderSize = 0
        Me.inprogresscount.FlatAppearance.CheckedBackColor = System.Drawing.Color.Purple
        Me.inprogresscount.FlatAppearance.MouseDownBackColor = System.Drawing.Color.ForestGreen
        Me.inprogresscount.FlatAppearance.MouseOverBackColor = System.Drawing.Color.ForestGreen
        Me.inprogresscount.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.inprogresscount.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.inprogresscount.ForeColor = System.Drawing.Color.White
        Me.inprogresscount.Location = New System.Drawing.Point(9, 103)
        Me.inprogresscount.Name = "inprogresscount"
        Me.inprogresscount.Size = New System.Drawing.Size(207, 41)
        Me.inprogresscount.TabIndex = 791
        Me.inprogresscount.Text = "0"
        Me.inprogresscount.UseVisualStyleBackColor = False
        '
        'CompletedBtn
        '
        Me.CompletedBtn.BackColor = System.Drawing.Color.Olive
        Me.CompletedBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.CompletedBtn.FlatAppearance.BorderSize = 0
        Me.CompletedBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Purple
        Me.CompletedBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.CompletedBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkKhaki
        Me.CompletedBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CompletedBtn.ForeColor = System.Drawing.Color.White
        Me.CompletedBtn.Location = New System.Drawing.Point(216, 245)
        Me.CompletedBtn.Name = "CompletedBtn"
        Me.CompletedBtn.Size = New System.Drawing.Size(42, 26)
        Me.CompletedBtn.TabIndex = 798
        Me.CompletedBtn.Text = ">>"
        Me.CompletedBtn.UseVisualStyleBackColor = False
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.Olive
        Me.Button12.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button12.FlatAppearance.BorderSize = 0
        Me.Button12.FlatAppearance.CheckedBackColor = System.Drawing.Color.Purple
        Me.Button12.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.Button12.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkKhaki
        Me.Button12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button12.ForeColor = System.Drawing.Color.White
        Me.Button12.Location = New System.Drawing.Point(216, 299)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(42, 26)
        Me.Button12.TabIndex = 816
        Me.Button12.Text = ">>"
        Me.Button12.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.Olive
        Me.Button8.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button8.FlatAppearance.BorderSize = 0
        Me.Button8.FlatAppearance.CheckedBackColor = System.Drawing.Color.Purple
        Me.Button8.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.Button8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkKhaki
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.ForeColor = System.Drawing.Color.White
        Me.Button8.Location = New System.Drawing.Point(216, 272)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(42, 26)
        Me.Button8.TabIndex = 813
        Me.Button8.Text = ">>"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Button27
        '
        Me.Button27.BackColor = System.Drawing.Color.DarkGreen
        Me.Button27.FlatAppearance.BorderColor = System.Drawing.Color.DarkGreen
        Me.Button27.FlatAppearance.BorderSize = 0
        Me.Button27.FlatAppearance.CheckedBackColor = System.Drawing.Color.Purple
        Me.Button27.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGreen
        Me.Button27.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGreen
        Me.Button27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button27.ForeColor = System.Drawing.Color.White
        Me.Button27.Location = New System.Drawing.Point(9, 79)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(249, 24)
        Me.Button27.TabIndex = 790
        Me.Button27.Text = "Occupied"
        Me.Button27.UseVisualStyleBackColor = False
        '
        'pendingcound
        '
        Me.pendingcound.BackColor = System.Drawing.Color.Purple
        Me.pendingcound.FlatAppearance.BorderColor = System.Drawing.Color.Purple
        Me.pendingcound.FlatAppearance.BorderSize = 0
        Me.pendingcound.FlatAppearance.CheckedBackColor = System.Drawing.Color.Purple
        Me.pendingcound.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Purple
        Me.pendingcound.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Purple
        Me.pendingcound.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.pendingcound.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendingcound.ForeColor = System.Drawing.Color.White
        Me.pendingcound.Location = New System.Drawing.Point(9, 32)
        Me.pendingcound.Name = "pendingcound"
        Me.pendingcound.Size = New System.Drawing.Size(207, 41)
        Me.pendingcound.TabIndex = 794
        Me.pendingcound.Text = "0"
        Me.pendingcound.UseVisualStyleBackColor = False
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.DarkRed
        Me.Button13.FlatAppearance.BorderColor = System.Drawing.Color.DarkRed
        Me.Button13.FlatAppearance.BorderSize = 0
        Me.Button13.FlatAppearance.CheckedBackColor = System.Drawing.Color.Purple
        Me.Button13.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkRed
        Me.Button13.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkRed
        Me.Button13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button13.ForeColor = System.Drawing.Color.White
        Me.Button13.Location = New System.Drawing.Point(9, 150)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(249, 24)
        Me.Button13.TabIndex = 802
        Me.Button13.Text = "Under Maintenance"
        Me.Button13.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.Olive
        Me.Button7.FlatAppearance.BorderColor = System.Drawing.Color.Olive
        Me.Button7.FlatAppearance.BorderSize = 0
        Me.Button7.FlatAppearance.CheckedBackColor = System.Drawing.Color.Purple
        Me.Button7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.ForeColor = System.Drawing.Color.White
        Me.Button7.Location = New System.Drawing.Point(98, 272)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(118, 26)
        Me.Button7.TabIndex = 812
        Me.Button7.Text = "0"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'returnedcount
        '
        Me.returnedcount.BackColor = System.Drawing.Color.Brown
        Me.returnedcount.FlatAppearance.BorderColor = System.Drawing.Color.Brown
        Me.returnedcount.FlatAppearance.BorderSize = 0
        Me.returnedcount.FlatAppearance.CheckedBackColor = System.Drawing.Color.Purple
        Me.returnedcount.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Brown
        Me.returnedcount.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Brown
        Me.returnedcount.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.returnedcount.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.returnedcount.ForeColor = System.Drawing.Color.White
        Me.returnedcount.Location = New System.Drawing.Point(9, 174)
        Me.returnedcount.Name = "returnedcount"
        Me.returnedcount.Size = New System.Drawing.Size(207, 41)
        Me.returnedcount.TabIndex = 803
        Me.returnedcount.Text = "0"
        Me.returnedcount.UseVisualStyleBackColor = False
        '
        'PendingBtn
        '
        Me.PendingBtn.BackColor = System.Drawing.Color.Purple
        Me.PendingBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.PendingBtn.FlatAppearance.BorderSize = 0
        Me.PendingBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Purple
        Me.PendingBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.PendingBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.PendingBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PendingBtn.ForeColor = System.Drawing.Color.White
        Me.PendingBtn.Image = CType(resources.GetObject("PendingBtn.Image"), System.Drawing.Image)
        Me.PendingBtn.Location = New System.Drawing.Point(216, 32)
        Me.PendingBtn.Name = "PendingBtn"
        Me.PendingBtn.Size = New System.Drawing.Size(42, 41)
        Me.PendingBtn.TabIndex = 795
        Me.PendingBtn.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.Olive
        Me.Button6.FlatAppearance.BorderColor = System.Drawing.Color.Olive
        Me.Button6.FlatAppearance.BorderSize = 0
        Me.Button6.FlatAppearance.CheckedBackColor = System.Drawing.Color.Purple
        Me.Button6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Olive
        Me.Button6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Button6.ForeColor = System.Drawing.Color.White
        Me.Button6.Location = New System.Drawing.Point(9, 272)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(89, 26)
        Me.Button6.TabIndex = 814
        Me.Button6.Text = "31 - 60 Days"
        Me.Button6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button6.UseVisualStyleBackColor = False
        '
        'ReturnedBtn
        '
        Me.ReturnedBtn.BackColor = System.Drawing.Color.Brown
        Me.ReturnedBtn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.ReturnedBtn.FlatAppearance.BorderSize = 0
        Me.ReturnedBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.Purple
        Me.ReturnedBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DarkGoldenrod
        Me.ReturnedBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Olive
        Me.ReturnedBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ReturnedBtn.ForeColor = System.Drawing.Color.White
        Me.ReturnedBtn.Image = CType(resources.GetObject("ReturnedBtn.Image"), System.Drawing.Image)
        Me.ReturnedBtn.Location = New System.Drawing.Point(216, 174)
        Me.ReturnedBtn.Name = "ReturnedBtn"
        Me.ReturnedBtn.Size = New System.Drawing.Size(42, 41)
        Me.ReturnedBtn.TabIndex = 804
        Me.ReturnedBtn.UseVisualStyleBackColor = False
        '
        'PropertyMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Azure
        Me.ClientSize = New System.Drawing.Size(1250, 741)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.Panel5)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "PropertyMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PropertyMain"
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents close2 As Button
    Friend WithEvents SearchBtnn As Button
    Friend WithEvents ItemSearchModeComboBox As ComboBox
    Friend WithEvents SearchText2 As TextBox
    Friend WithEvents Button29 As Button
    Friend WithEvents Panel5 As Panel
    Friend WithEvents Panel7 As Panel
    Friend WithEvents Button2 As Button
    Friend WithEvents Button9 As Button
    Friend WithEvents inProgressBtn As Button
    Friend WithEvents Button11 As Button
    Friend WithEvents inprogresscount As Button
    Friend WithEvents Button12 As Button
    Friend WithEvents Button27 As Button
    Friend WithEvents Button13 As Button
    Friend WithEvents returnedcount As Button
    Friend WithEvents Button6 As Button
    Friend WithEvents ReturnedBtn As Button
    Friend WithEvents PendingBtn As Button
    Friend WithEvents Button7 As Button
    Friend WithEvents pendingcound As Button
    Friend WithEvents Button8 As Button
    Friend WithEvents CompletedBtn As Button
    Friend WithEvents Button4 As Button
    Friend WithEvents completedcount As Button
    Friend WithEvents Button5 As Button
    Friend WithEvents SMSBtn As Button
    Friend WithEvents NotesBtn As Button
    Friend WithEvents refreshBtn As Button
    Friend WithEvents Button14 As Button
    Friend WithEvents Button15 As Button
    Friend WithEvents DeleteBtn As Button
    Friend WithEvents EditBtn As Button
    Friend WithEvents NewBtn As Button
End Class
