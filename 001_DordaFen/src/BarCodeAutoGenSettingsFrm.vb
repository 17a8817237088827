' Edits the barcode auto-generation settings held in the serials table, using the connection
' string from the main form's text box. On load it fills that table and reads the current user's
' view permission for this screen into ViewTxt. The permission timer then checks ViewTxt and
' closes the form when it reads "Block". Saving writes every data set change back through the
' table adapter manager.
Imports System.Data.SqlClient

Public Class BarCodeAutoGenSettingsFrm
    Dim con21 As New SqlConnection
    Dim cmd21 As New SqlCommand

    Private drag As Boolean
    Private mousex As Integer
    Private mousey As Integer

    ''' <summary>
    ''' While the button is held, the form keeps the cursor offset captured at mouse-down, so it
    ''' doesn't jump.
    ''' </summary>
    Private Sub MoveLbl_MouseMove(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseMove
        If drag Then
            Top = Cursor.Position.Y - mousey
            Left = Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub MoveLbl_MouseDown(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseDown
        drag = True
        ' For example, a cursor at X 500 with Left 300 gives 200, so later moves set Left to the
        ' cursor's X minus 200.
        mousex = Cursor.Position.X - Left
        mousey = Cursor.Position.Y - Top
    End Sub

    Private Sub MoveLbl_MouseUp(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseUp
        drag = False
        Refresh()
    End Sub

    Private Sub BarCodeAutoGenSettingsFrm_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.SerialsTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.SerialsTBLTableAdapter.Fill(Me.DordaFenDBDataSet.SerialsTBL)
        con21.ConnectionString = Form1.DTConText.Text
        If con21.State = ConnectionState.Open Then con21.Close()
        con21.Open()
        cmd21 = con21.CreateCommand
        cmd21.CommandType = CommandType.Text
        ' Only the first matching row's PView is used; with no row, ViewTxt keeps its prior text
        ' and the timer won't block.
        cmd21.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = " & "'Barcode Auto Generation Settings'"
        cmd21.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        cmd21.ExecuteNonQuery()
        Dim reader As SqlDataReader = cmd21.ExecuteReader
        If reader.Read Then
            ViewTxt.Text = reader(0).ToString
        End If
        con21.Close()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Close()
    End Sub

    Private Sub SerialsTBLBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles SerialsTBLBindingNavigatorSaveItem.Click

    End Sub

    Private Sub SaveBtn2_Click(sender As Object, e As EventArgs) Handles SaveBtn2.Click
        ' Validate and EndEdit push pending control edits into the data set so UpdateAll sees
        ' them.
        Me.Validate()
        Me.SerialsTBLBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)
        Close()
    End Sub

    Private Sub BarcodeStatusComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles BarcodeStatusComboBox.SelectedIndexChanged
        ' Only the exact text "Disable" turns the two boxes off; any other value turns them on.
        If BarcodeStatusComboBox.Text = "Disable" Then
            BarcodePrefixTextBox.Enabled = False
            BarcodeStaringTextBox.Enabled = False
        Else
            BarcodePrefixTextBox.Enabled = True
            BarcodeStaringTextBox.Enabled = True
        End If
    End Sub

    Private Sub BarCodeAutoGenSettingsFrm_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub

    Private Sub PermissionTimer_Tick(sender As Object, e As EventArgs) Handles PermissionTimer.Tick
        If ViewTxt.Text = "Block" Then
            PermissionTimer.Enabled = False
            ' TopMost is dropped so the message box isn't hidden behind this form.
            TopMost = False
            MsgBox("User permission denied.")
            TopMost = True
            Activate()
            Close()
        End If
        ' The timer makes a single check, since it is switched off whether or not access is
        ' blocked.
        If PermissionTimer.Enabled Then PermissionTimer.Enabled = False
    End Sub
End Class
