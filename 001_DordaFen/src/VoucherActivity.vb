''' <summary>
''' Shows the activity-monitor rows for the voucher open in one of four voucher forms, and lets the
''' user drag the form by a panel, refilter the rows, save edits and close the form. On load it
''' checks each voucher form in turn. For each one that is visible, it fills ActivityMonitor2 using
''' the main form's connection string and branch, and that form's selected settings cell, title and
''' voucher number. A timer tick applies the current user's permission filter on the main form and
''' closes this form if that permission reads Block.
''' </summary>
Public Class VoucherActivity
    ''' <summary>
    ''' True only between MouseDown and MouseUp on Panel2, so MouseMove moves the form only while
    ''' the button is held.
    ''' </summary>
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer
    Private Sub Panel2_MouseMove(sender As Object, e As MouseEventArgs) Handles Panel2.MouseMove
        If drag Then
            ' Keeps the grabbed point under the cursor. For example, with mousex of 80, a cursor X
            ' of 600 puts Left at 520.
            Top = Windows.Forms.Cursor.Position.Y - mousey
            Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub
    Private Sub Panel2_MouseDown(sender As Object, e As MouseEventArgs) Handles Panel2.MouseDown
        drag = True
        ' Records the cursor's offset from the form's top-left corner in screen coordinates, for
        ' example 500 - 420 = 80.
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub
    Private Sub Panel2_MouseUp(sender As Object, e As MouseEventArgs) Handles Panel2.MouseUp
        drag = False
        Refresh()
    End Sub
    Private Sub VoucherActivity_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Each check is independent, so if several voucher forms are visible, each one runs its
        ' own fill. The connection string is set before every fill.
        If MainTransaction2.Visible = True Then
            ActivityMonitor2TableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
            ActivityMonitor2TableAdapter.FillByAMBranchAMVCTypeAMVCNameAMVCNo(DordaFenDBDataSet.ActivityMonitor2, MdiMainFrm.branchlbl.Text, MainTransaction2.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value, MainTransaction2.TittleHead.Text, MainTransaction2.VcNoTxt.Text)
        End If

        If RecPayFrm.Visible = True Then
            ActivityMonitor2TableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
            ActivityMonitor2TableAdapter.FillByAMBranchAMVCTypeAMVCNameAMVCNo(DordaFenDBDataSet.ActivityMonitor2, MdiMainFrm.branchlbl.Text, RecPayFrm.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value, RecPayFrm.TittleHead.Text, RecPayFrm.VcNoTxt.Text)
        End If

        If Journalfrm3.Visible = True Then
            ActivityMonitor2TableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
            ActivityMonitor2TableAdapter.FillByAMBranchAMVCTypeAMVCNameAMVCNo(DordaFenDBDataSet.ActivityMonitor2, MdiMainFrm.branchlbl.Text, Journalfrm3.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value, Journalfrm3.TittleHead.Text, Journalfrm3.VcNoTxt.Text)
        End If

        If JournalAdvFrm.Visible = True Then
            ActivityMonitor2TableAdapter.Connection.ConnectionString = MdiMainFrm.DTConText.Text
            ActivityMonitor2TableAdapter.FillByAMBranchAMVCTypeAMVCNameAMVCNo(DordaFenDBDataSet.ActivityMonitor2, MdiMainFrm.branchlbl.Text, JournalAdvFrm.VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value, JournalAdvFrm.TittleHead.Text, JournalAdvFrm.VcNoTxt.Text)
        End If

    End Sub

    Private Sub VoucherActivity_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' Resizes the shape to cover the whole form each time the form is activated.
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0

    End Sub

    Private Sub ActivityMonitor2BindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles ActivityMonitor2BindingNavigatorSaveItem.Click
        ' Commits pending edits to the dataset before UpdateAll writes the changes back.
        Me.Validate()
        Me.ActivityMonitor2BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub FillByAMBranchAMVCTypeAMVCNameAMVCNoToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByAMBranchAMVCTypeAMVCNameAMVCNoToolStripButton.Click
        Try
            ' Takes the parameters from the toolstrip text boxes instead of the voucher forms. Any
            ' failure is shown in a message box.
            Me.ActivityMonitor2TableAdapter.FillByAMBranchAMVCTypeAMVCNameAMVCNo(Me.DordaFenDBDataSet.ActivityMonitor2, AMBranchToolStripTextBox.Text, AMVCTypeToolStripTextBox.Text, AMVCNameToolStripTextBox.Text, AMVCNoToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        On Error GoTo L0
        ' Doubling apostrophes keeps a quote in the user name from breaking the filter expression.
        MdiMainFrm.UsrPrmissBindingSource.Filter = "PerUserName = '" + MdiMainFrm.UserLBL.Text.Replace("'", "''") + "'and PVoucher ='Activity Monitor'"
        If MdiMainFrm.UsrPrmissDataGridView.CurrentRow IsNot Nothing AndAlso MdiMainFrm.UsrPrmissDataGridView.CurrentRow.Cells(2).Value = "Block" Then
            Me.Close()
        End If
L0:
        ' Reached after the check or after any error, so the timer fires only once.
        Timer1.Enabled = False
    End Sub
End Class
