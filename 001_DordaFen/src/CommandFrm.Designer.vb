<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CommandFrm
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
        Me.DelBtn = New System.Windows.Forms.Button
        Me.oldnametxt = New System.Windows.Forms.TextBox
        Me.DelTxt = New System.Windows.Forms.TextBox
        Me.EditBtn = New System.Windows.Forms.Button
        Me.EditNewNameTxt = New System.Windows.Forms.TextBox
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.UnitGridView = New System.Windows.Forms.DataGridView
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.NewUnitBtn = New System.Windows.Forms.Button
        Me.NewUnitTxt = New System.Windows.Forms.TextBox
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.SearchBtn = New System.Windows.Forms.Button
        Me.SearchTxt = New System.Windows.Forms.TextBox
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.UnitGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.SuspendLayout()
        '
        'DelBtn
        '
        Me.DelBtn.Location = New System.Drawing.Point(923, 376)
        Me.DelBtn.Name = "DelBtn"
        Me.DelBtn.Size = New System.Drawing.Size(189, 23)
        Me.DelBtn.TabIndex = 12
        Me.DelBtn.Text = "Button1"
        Me.DelBtn.UseVisualStyleBackColor = True
        '
        'oldnametxt
        '
        Me.oldnametxt.Location = New System.Drawing.Point(923, 68)
        Me.oldnametxt.Name = "oldnametxt"
        Me.oldnametxt.Size = New System.Drawing.Size(189, 20)
        Me.oldnametxt.TabIndex = 10
        '
        'DelTxt
        '
        Me.DelTxt.Location = New System.Drawing.Point(923, 340)
        Me.DelTxt.Name = "DelTxt"
        Me.DelTxt.Size = New System.Drawing.Size(189, 20)
        Me.DelTxt.TabIndex = 11
        '
        'EditBtn
        '
        Me.EditBtn.Location = New System.Drawing.Point(923, 152)
        Me.EditBtn.Name = "EditBtn"
        Me.EditBtn.Size = New System.Drawing.Size(189, 23)
        Me.EditBtn.TabIndex = 9
        Me.EditBtn.Text = "Button1"
        Me.EditBtn.UseVisualStyleBackColor = True
        '
        'EditNewNameTxt
        '
        Me.EditNewNameTxt.Location = New System.Drawing.Point(923, 101)
        Me.EditNewNameTxt.Name = "EditNewNameTxt"
        Me.EditNewNameTxt.Size = New System.Drawing.Size(189, 20)
        Me.EditNewNameTxt.TabIndex = 8
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Location = New System.Drawing.Point(46, 45)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(735, 408)
        Me.TabControl1.TabIndex = 7
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.TextBox1)
        Me.TabPage1.Controls.Add(Me.Button1)
        Me.TabPage1.Controls.Add(Me.UnitGridView)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(727, 382)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "View"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(119, 52)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(100, 20)
        Me.TextBox1.TabIndex = 10
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(388, 59)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(133, 20)
        Me.Button1.TabIndex = 9
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'UnitGridView
        '
        Me.UnitGridView.AllowUserToAddRows = False
        Me.UnitGridView.AllowUserToDeleteRows = False
        Me.UnitGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.UnitGridView.Location = New System.Drawing.Point(57, 116)
        Me.UnitGridView.Name = "UnitGridView"
        Me.UnitGridView.ReadOnly = True
        Me.UnitGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.UnitGridView.Size = New System.Drawing.Size(464, 214)
        Me.UnitGridView.TabIndex = 0
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.NewUnitBtn)
        Me.TabPage2.Controls.Add(Me.NewUnitTxt)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(727, 382)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "New"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'NewUnitBtn
        '
        Me.NewUnitBtn.Location = New System.Drawing.Point(302, 161)
        Me.NewUnitBtn.Name = "NewUnitBtn"
        Me.NewUnitBtn.Size = New System.Drawing.Size(100, 23)
        Me.NewUnitBtn.TabIndex = 1
        Me.NewUnitBtn.Text = "Button1"
        Me.NewUnitBtn.UseVisualStyleBackColor = True
        '
        'NewUnitTxt
        '
        Me.NewUnitTxt.Location = New System.Drawing.Point(302, 115)
        Me.NewUnitTxt.Name = "NewUnitTxt"
        Me.NewUnitTxt.Size = New System.Drawing.Size(100, 20)
        Me.NewUnitTxt.TabIndex = 0
        '
        'TabPage3
        '
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(727, 382)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Edit"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(727, 382)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Delete"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'SearchBtn
        '
        Me.SearchBtn.Location = New System.Drawing.Point(933, 259)
        Me.SearchBtn.Name = "SearchBtn"
        Me.SearchBtn.Size = New System.Drawing.Size(189, 23)
        Me.SearchBtn.TabIndex = 8
        Me.SearchBtn.Text = "Button1"
        Me.SearchBtn.UseVisualStyleBackColor = True
        '
        'SearchTxt
        '
        Me.SearchTxt.Location = New System.Drawing.Point(787, 233)
        Me.SearchTxt.Name = "SearchTxt"
        Me.SearchTxt.Size = New System.Drawing.Size(335, 20)
        Me.SearchTxt.TabIndex = 7
        '
        'CommandFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1219, 501)
        Me.Controls.Add(Me.SearchBtn)
        Me.Controls.Add(Me.DelBtn)
        Me.Controls.Add(Me.SearchTxt)
        Me.Controls.Add(Me.oldnametxt)
        Me.Controls.Add(Me.DelTxt)
        Me.Controls.Add(Me.EditBtn)
        Me.Controls.Add(Me.EditNewNameTxt)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "CommandFrm"
        Me.Text = "CommandFrm"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.UnitGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DelBtn As System.Windows.Forms.Button
    Friend WithEvents oldnametxt As System.Windows.Forms.TextBox
    Friend WithEvents DelTxt As System.Windows.Forms.TextBox
    Friend WithEvents EditBtn As System.Windows.Forms.Button
    Friend WithEvents EditNewNameTxt As System.Windows.Forms.TextBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents SearchBtn As System.Windows.Forms.Button
    Friend WithEvents SearchTxt As System.Windows.Forms.TextBox
    Friend WithEvents UnitGridView As System.Windows.Forms.DataGridView
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents NewUnitBtn As System.Windows.Forms.Button
    Friend WithEvents NewUnitTxt As System.Windows.Forms.TextBox
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
End Class
