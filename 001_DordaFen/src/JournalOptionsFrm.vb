' A settings window for voucher records: on load it fills the voucher settings table and narrows
' it to the open voucher form's title and the current branch, and Save writes edits back through
' the table adapter manager. Dragging on Panel2 moves the window, using the offset recorded on
' mouse-down.
Imports Microsoft.Win32

Public Class JournalOptionsFrm
    ''' <summary>
    ''' Set by Panel2 mouse-down and cleared on mouse-up; while true, mouse moves reposition the
    ''' form.
    ''' </summary>
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer
    Private Sub Panel2_MouseMove(sender As Object, e As MouseEventArgs) Handles Panel2.MouseMove
        If drag Then
            Top = MousePosition.Y - mousey
            Left = MousePosition.X - mousex
        End If
    End Sub

    Private Sub Panel2_MouseDown(sender As Object, e As MouseEventArgs) Handles Panel2.MouseDown
        drag = True
        ' Offset from the form's corner to the cursor; e.g. cursor X 500 with Left 300 gives 200,
        ' so moving the cursor to 600 puts Left at 400 and keeps the grab point under the cursor.
        mousex = MousePosition.X - Left
        mousey = MousePosition.Y - Top
    End Sub

    Private Sub Panel2_MouseUp(sender As Object, e As MouseEventArgs) Handles Panel2.MouseUp
        drag = False
        Refresh()
    End Sub
    Private Sub JournalSettingsFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Writes the current user's short date format as day/month/year to the registry before
        ' loading data.
        Registry.SetValue("HKEY_CURRENT_USER\Control Panel\International", "sShortDate", "dd/MM/yyyy")
        ' Fill connects to whatever text Form1's DTConText holds, so it must be set first.
        VoucherSettingTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.VoucherSettingTBLTableAdapter.Fill(Me.DordaFenDBDataSet.VoucherSettingTBL)
        ' Checked in order: if several forms are visible, the last match's filter wins; if none
        ' are, no filter is set and all rows stay visible.
        If Journalfrm3.Visible Then
            VoucherSettingTBLBindingSource.Filter = "VoucherName = '" + Journalfrm3.TittleHead.Text + "'and VoucherBranch ='" & MdiMainFrm.branchlbl.Text & "'"
        End If
        If RecPayFrm.Visible Then
            VoucherSettingTBLBindingSource.Filter = "VoucherName = '" + RecPayFrm.TittleHead.Text + "'and VoucherBranch ='" & MdiMainFrm.branchlbl.Text & "'"
        End If
        If JournalAdvFrm.Visible Then
            VoucherSettingTBLBindingSource.Filter = "VoucherName = '" + JournalAdvFrm.TittleHead.Text + "'and VoucherBranch ='" & MdiMainFrm.branchlbl.Text & "'"
        End If
        If RecPayPartyFrm.Visible Then
            VoucherSettingTBLBindingSource.Filter = "VoucherName = '" + RecPayPartyFrm.TittleHead.Text + "'and VoucherBranch ='" & MdiMainFrm.branchlbl.Text & "'"
        End If
    End Sub

    Private Sub VoucherSettingTBLBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles VoucherSettingTBLBindingNavigatorSaveItem.Click

    End Sub

    Private Sub SaveBtn_Click(sender As Object, e As EventArgs) Handles SaveBtn.Click
        ' Validate and EndEdit push any pending edit into the dataset so UpdateAll writes it.
        Me.Validate()
        Me.VoucherSettingTBLBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)
        MsgBox("Saved")
    End Sub

    Private Sub JournalSettingsFrm_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' Resized on every activation so the rectangle covers the whole form.
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub

    Private Sub Button63_Click(sender As Object, e As EventArgs) Handles Button63.Click
        Me.Close()
    End Sub
End Class
