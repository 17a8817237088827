''' <summary>
''' Lists activity-log rows for a date range and narrows them by branch, voucher, action and user.
''' On load, each table adapter takes its connection string from the main form's text box and fills
''' its lookup table; the log rows are then fetched for the two pickers' dates and a binding-source
''' filter is applied. DtWiseLoadBtn repeats the fetch and the filter. Each check box enables one
''' combo and clears it when unchecked. A timer reads the main form's permission grid and closes
''' this form when the user is blocked.
''' </summary>
Public Class ActivityMonitorFrm

    ''' <summary>
    ''' Set on MouseDown and cleared on MouseUp; MouseMove moves the form only while this is True.
    ''' </summary>
    Dim drag As Boolean
    ''' <summary>
    ''' Cursor offset from the form's corner at mouse-down, so the grab point stays fixed: a cursor
    ''' at X 500 with Left 420 stores 80, and moving it to 600 sets Left to 520.
    ''' </summary>
    Dim mousex As Integer
    Dim mousey As Integer


    Private Sub Panel2_MouseMove(sender As Object, e As MouseEventArgs) Handles Panel2.MouseMove

        If drag Then
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub Panel2_MouseDown(sender As Object, e As MouseEventArgs) Handles Panel2.MouseDown

        drag = True
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top

    End Sub

    Private Sub Panel2_MouseUp(sender As Object, e As MouseEventArgs) Handles Panel2.MouseUp

        drag = False

        Me.Refresh()

    End Sub

    Private Sub ActivityMonitor2BindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles ActivityMonitor2BindingNavigatorSaveItem.Click
        Me.Validate()
        Me.ActivityMonitor2BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub

    Private Sub ActivityMonitorFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Each adapter gets the shared connection string before its first Fill.
        Me.UserAcc2TableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
        Me.VoucherSettingTBLTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
        Me.BranchHeadTblTableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
        Me.UserAcc2TableAdapter.Fill(Me.DordaFenDBDataSet.UserAcc2)
        Me.VoucherSettingTBLTableAdapter.Fill(Me.DordaFenDBDataSet.VoucherSettingTBL)

        Me.BranchHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.BranchHeadTbl)
        Me.ActivityMonitor2TableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
        Me.ActivityMonitor2TableAdapter.FillByDateRange(Me.DordaFenDBDataSet.ActivityMonitor2, DateTimePicker1.Value, DateTimePicker2.Value)

        ' An empty combo becomes Like '%' in the filter below, which matches any text value.
        ComboBox1.Text = ""
        VoucherCmb.Text = ""
        ComboBox2.Text = ""
        ComboBox3.Text = ""

        ' The dates are compared using the pickers' display text. Voucher, branch and action have
        ' a leading wildcard only, so "Main" matches "Main" and "Old Main" but not "Main St". User
        ' has wildcards on both sides.
        ActivityMonitor2BindingSource.Filter = "AMDate >= '" & DateTimePicker1.Text & "'and AMDate <='" & DateTimePicker2.Text & "'and AMVCName Like '%" & VoucherCmb.Text & "'and AMBranch Like '%" & ComboBox1.Text & "'and AMAction Like '%" & ComboBox2.Text & "'and AMUser Like '%" & ComboBox3.Text & "%'"

    End Sub

    Private Sub ActivityMonitorFrm_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated

        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0

    End Sub


    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub DtWiseLoadBtn_Click(sender As Object, e As EventArgs) Handles DtWiseLoadBtn.Click
        Me.ActivityMonitor2TableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
        Me.ActivityMonitor2TableAdapter.FillByDateRange(Me.DordaFenDBDataSet.ActivityMonitor2, DateTimePicker1.Value, DateTimePicker2.Value)

        ' Quotes are doubled so a name like O'Neil stays inside its literal in the filter
        ' expression.
        ActivityMonitor2BindingSource.Filter = "AMDate >= '" & DateTimePicker1.Text & "'and AMDate <='" & DateTimePicker2.Text & "'and AMVCName Like '%" & VoucherCmb.Text.Replace("'", "''") & "'and AMBranch Like '%" & ComboBox1.Text.Replace("'", "''") & "'and AMAction Like '%" & ComboBox2.Text.Replace("'", "''") & "'and AMUser Like '%" & ComboBox3.Text.Replace("'", "''") & "%'"
    End Sub

    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        ' Unchecking clears the combo, but the filter is not rebuilt until DtWiseLoadBtn is
        ' clicked.
        If CheckBox1.Checked = True Then
            ComboBox1.Enabled = True

        Else
            ComboBox1.Enabled = False
            ComboBox1.Text = ""

        End If

    End Sub
    Private Sub CheckBox2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox2.CheckedChanged
        If CheckBox2.Checked = True Then
            VoucherCmb.Enabled = True
        Else
            VoucherCmb.Enabled = False
            VoucherCmb.Text = ""
        End If
    End Sub

    Private Sub CheckBox3_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox3.CheckedChanged
        If CheckBox3.Checked = True Then
            ComboBox2.Enabled = True
        Else
            ComboBox2.Enabled = False
            ComboBox2.Text = ""
        End If
    End Sub
    Private Sub CheckBox4_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox4.CheckedChanged
        If CheckBox4.Checked = True Then
            ComboBox3.Enabled = True
        Else
            ComboBox3.Enabled = False
            ComboBox3.Text = ""
        End If
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Any error jumps to L0, so the timer is switched off whether or not the check completes.
        On Error GoTo L0

        ' This narrows the main form's permission rows to the current user and this screen. Cell 2
        ' of the current row holds the permission, and the form closes if it is "Block".
        MdiMainFrm.UsrPrmissBindingSource.Filter = "PerUserName = '" & MdiMainFrm.UserLBL.Text & "'and PVoucher ='Activity Monitor'"
        If MdiMainFrm.UsrPrmissDataGridView.CurrentRow IsNot Nothing AndAlso MdiMainFrm.UsrPrmissDataGridView.CurrentRow.Cells(2).Value = "Block" Then
            Me.Close()
        End If
L0:
        Timer1.Enabled = False
    End Sub

    Private Sub Panel1_Paint(sender As Object, e As PaintEventArgs) Handles Panel1.Paint

    End Sub

    Private Sub FillByDateRangeToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByDateRangeToolStripButton.Click
        Try
            ' The text-box strings are passed straight in as the range bounds, and any resulting
            ' error is only shown in a message box.
            Me.ActivityMonitor2TableAdapter.FillByDateRange(Me.DordaFenDBDataSet.ActivityMonitor2, AMDateToolStripTextBox.Text, AMDate2ToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

End Class
