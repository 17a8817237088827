Imports System.Data.SqlClient

Public Class ItemCodeAutoGenSettingsFrm

    Dim con21 As New SqlConnection

    Dim cmd21 As New SqlCommand

    ''' <summary>
    ''' Drag state for moving the borderless form by its label: MouseDown sets the flag and the
    ''' offsets, MouseMove repositions the form only while the flag is set, and MouseUp clears it.
    ''' </summary>
    Dim drag As Boolean

    Dim mousex As Integer

    Dim mousey As Integer

    Private Sub MoveLbl_MouseMove(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseMove

        If drag Then

            Me.Top = Windows.Forms.Cursor.Position.Y - mousey

            Me.Left = Windows.Forms.Cursor.Position.X - mousex

        End If

    End Sub

    Private Sub MoveLbl_MouseDown(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseDown

        drag = True

        ' Offset from the form's corner to the cursor, kept constant while dragging; with the
        ' cursor at X 500 and Left at 420, mousex is 80, so moving the cursor to 600 puts Left at
        ' 520.
        mousex = Windows.Forms.Cursor.Position.X - Me.Left

        mousey = Windows.Forms.Cursor.Position.Y - Me.Top

    End Sub

    Private Sub MoveLbl_MouseUp(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseUp

        drag = False

        Me.Refresh()

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub SerialsTBLBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles SerialsTBLBindingNavigatorSaveItem.Click

    End Sub

    Private Sub ItemCodeAutoGenSettingsFrm_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' The adapter's connection string comes from Form1's text box and must be set before Fill
        ' runs.
        Me.SerialsTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.SerialsTBLTableAdapter.Fill(Me.DordaFenDBDataSet.SerialsTBL)
        con21.ConnectionString = Form1.DTConText.Text
        If con21.State = ConnectionState.Open Then
            con21.Close()
        End If
        con21.Open()
        cmd21 = con21.CreateCommand
        cmd21.CommandType = CommandType.Text
        ' The user name is passed as a parameter, while the voucher name is a fixed literal; only
        ' the PView column is read.
        cmd21.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = '" & "Item Code Auto Generation Settings" & "'"
        cmd21.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        cmd21.ExecuteNonQuery()
        Dim DR21 As SqlDataReader = cmd21.ExecuteReader
        ' If no row matches, newpermission keeps its current text, so the timer's "Block" check
        ' does not close the form.
        If DR21.Read Then

            newpermission.Text = DR21(0).ToString
        End If

        con21.Close()
    End Sub


    Private Sub SaveBtn2_Click(sender As Object, e As EventArgs) Handles SaveBtn2.Click
        ' Validate commits the focused control's pending edit, and EndEdit pushes the binding
        ' source's edits into the dataset row; UpdateAll must come after both, or the last edit is
        ' not saved.
        Validate()
        Me.SerialsTBLBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)
        Me.Close()
    End Sub


    Private Sub ItemCodeAutoGenSettingsFrm_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' Stretches the shape over the whole client area each time the form is activated.
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub

    Private Sub ItemCodeStatusComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ItemCodeStatusComboBox.SelectedIndexChanged

        ' Only the exact text "Disable" locks the prefix and starting-number boxes; any other
        ' selection unlocks them.
        If ItemCodeStatusComboBox.Text = "Disable" Then

            ItemCodePrefixTextBox.Enabled = False
            ItemCodeStartingTextBox.Enabled = False
        Else

            ItemCodePrefixTextBox.Enabled = True
            ItemCodeStartingTextBox.Enabled = True

        End If
    End Sub

    Private Sub PermissionTimer_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles PermissionTimer.Tick

        If newpermission.Text = "Block" Then
            ' The timer is stopped before the message box so that no further tick fires while it
            ' is open, and TopMost is lowered so the box can appear above the form.
            PermissionTimer.Enabled = False

            TopMost = False
            MsgBox("User permission denied.")
            TopMost = True
            Activate()
            Me.Close()
        End If

        ' The check runs once: the timer is disabled after its first tick whatever the permission.
        If PermissionTimer.Enabled = True Then
            PermissionTimer.Enabled = False
        End If
    End Sub
End Class
