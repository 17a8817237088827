<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AssignRawMaterialsFrm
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
        Me.FinishedCmb = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.RawCmb = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.QtyTxt = New System.Windows.Forms.TextBox()
        Me.AddBtn = New System.Windows.Forms.Button()
        Me.RawGrid = New System.Windows.Forms.DataGridView()
        Me.TotalLbl = New System.Windows.Forms.Label()
        Me.RemoveBtn = New System.Windows.Forms.Button()
        Me.SaveBtn = New System.Windows.Forms.Button()
        CType(Me.RawGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Finished Item"
        '
        'FinishedCmb
        '
        Me.FinishedCmb.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.FinishedCmb.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.FinishedCmb.FormattingEnabled = True
        Me.FinishedCmb.Location = New System.Drawing.Point(110, 12)
        Me.FinishedCmb.Name = "FinishedCmb"
        Me.FinishedCmb.Size = New System.Drawing.Size(400, 21)
        Me.FinishedCmb.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Raw Material"
        '
        'RawCmb
        '
        Me.RawCmb.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.RawCmb.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.RawCmb.FormattingEnabled = True
        Me.RawCmb.Location = New System.Drawing.Point(110, 44)
        Me.RawCmb.Name = "RawCmb"
        Me.RawCmb.Size = New System.Drawing.Size(400, 21)
        Me.RawCmb.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(520, 48)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Qty / Unit"
        '
        'QtyTxt
        '
        Me.QtyTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.QtyTxt.Location = New System.Drawing.Point(580, 44)
        Me.QtyTxt.Name = "QtyTxt"
        Me.QtyTxt.Size = New System.Drawing.Size(60, 20)
        Me.QtyTxt.TabIndex = 5
        '
        'AddBtn
        '
        Me.AddBtn.BackColor = System.Drawing.Color.Teal
        Me.AddBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AddBtn.ForeColor = System.Drawing.Color.White
        Me.AddBtn.Location = New System.Drawing.Point(646, 41)
        Me.AddBtn.Name = "AddBtn"
        Me.AddBtn.Size = New System.Drawing.Size(100, 28)
        Me.AddBtn.TabIndex = 6
        Me.AddBtn.Text = "Add"
        Me.AddBtn.UseVisualStyleBackColor = False
        '
        'RawGrid
        '
        Me.RawGrid.AllowUserToAddRows = False
        Me.RawGrid.AllowUserToDeleteRows = False
        Me.RawGrid.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RawGrid.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.RawGrid.BackgroundColor = System.Drawing.Color.White
        Me.RawGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.RawGrid.Location = New System.Drawing.Point(12, 78)
        Me.RawGrid.MultiSelect = False
        Me.RawGrid.Name = "RawGrid"
        Me.RawGrid.ReadOnly = True
        Me.RawGrid.RowHeadersVisible = False
        Me.RawGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.RawGrid.Size = New System.Drawing.Size(736, 330)
        Me.RawGrid.TabIndex = 7
        '
        'TotalLbl
        '
        Me.TotalLbl.AutoSize = False
        Me.TotalLbl.Size = New System.Drawing.Size(300, 20)
        Me.TotalLbl.Location = New System.Drawing.Point(12, 418)
        Me.TotalLbl.Name = "TotalLbl"
        Me.TotalLbl.TabIndex = 8
        Me.TotalLbl.Text = ""
        '
        'RemoveBtn
        '
        Me.RemoveBtn.BackColor = System.Drawing.Color.Teal
        Me.RemoveBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RemoveBtn.ForeColor = System.Drawing.Color.White
        Me.RemoveBtn.Location = New System.Drawing.Point(522, 440)
        Me.RemoveBtn.Name = "RemoveBtn"
        Me.RemoveBtn.Size = New System.Drawing.Size(110, 28)
        Me.RemoveBtn.TabIndex = 9
        Me.RemoveBtn.Text = "Remove"
        Me.RemoveBtn.UseVisualStyleBackColor = False
        '
        'SaveBtn
        '
        Me.SaveBtn.BackColor = System.Drawing.Color.Teal
        Me.SaveBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SaveBtn.ForeColor = System.Drawing.Color.White
        Me.SaveBtn.Location = New System.Drawing.Point(638, 440)
        Me.SaveBtn.Name = "SaveBtn"
        Me.SaveBtn.Size = New System.Drawing.Size(110, 28)
        Me.SaveBtn.TabIndex = 10
        Me.SaveBtn.Text = "Save"
        Me.SaveBtn.UseVisualStyleBackColor = False
        '
        'AssignRawMaterialsFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(760, 480)
        Me.Controls.Add(Me.SaveBtn)
        Me.Controls.Add(Me.RemoveBtn)
        Me.Controls.Add(Me.TotalLbl)
        Me.Controls.Add(Me.RawGrid)
        Me.Controls.Add(Me.AddBtn)
        Me.Controls.Add(Me.QtyTxt)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.RawCmb)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.FinishedCmb)
        Me.Controls.Add(Me.Label1)
        Me.Name = "AssignRawMaterialsFrm"
        Me.Text = "Assign Raw Materials"
        CType(Me.RawGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents FinishedCmb As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents RawCmb As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents QtyTxt As System.Windows.Forms.TextBox
    Friend WithEvents AddBtn As System.Windows.Forms.Button
    Friend WithEvents RawGrid As System.Windows.Forms.DataGridView
    Friend WithEvents TotalLbl As System.Windows.Forms.Label
    Friend WithEvents RemoveBtn As System.Windows.Forms.Button
    Friend WithEvents SaveBtn As System.Windows.Forms.Button
End Class
