' Shows the branches stored in CompanyTBL in a grid, lets the user filter that grid, save edits,
' or open the NewBranch and EditBranch forms. On load, the dataset is filled using the connection
' string held in Form1.DTConText. Four permission columns are then read from UsrPrmiss for the
' user named on MdiMainFrm and stored in text boxes. NewBtn, EditBtn and PermissionTimer compare
' those text boxes against the exact string "Block" before acting. Dragging MoveLbl moves the
' form.
Imports System.Data.SqlClient
Public Class BranchesFrm
    ''' <summary>
    ''' Each connection and command pair serves one of the four permission queries in the load
    ''' handler.
    ''' </summary>
    Dim con20 As New SqlConnection
    Dim cmd20 As New SqlCommand
    Dim con21 As New SqlConnection
    Dim cmd21 As New SqlCommand
    Dim con22 As New SqlConnection
    Dim cmd22 As New SqlCommand
    Dim con23 As New SqlConnection
    Dim cmd23 As New SqlCommand
    ''' <summary>
    ''' drag is True only while the mouse button is held down on MoveLbl; mousex and mousey hold the
    ''' cursor's offset from the form's top-left corner.
    ''' </summary>
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer

    ''' <summary>
    ''' Example: with the form at Left 100 and the press at X 130, mousex is 30, so when the cursor
    ''' reaches X 200 the form moves to Left 170 and the grab point stays under the cursor.
    ''' </summary>
    Private Sub MoveLbl_MouseMove(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseMove
        If drag Then
            Me.Top = MousePosition.Y - mousey
            Me.Left = MousePosition.X - mousex
        End If
    End Sub

    Private Sub MoveLbl_MouseDown(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseDown
        drag = True
        mousex = MousePosition.X - Me.Left
        mousey = MousePosition.Y - Me.Top

    End Sub

    Private Sub MoveLbl_MouseUp(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseUp
        drag = False
        Me.Refresh()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub BranchesFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The adapter's connection string is set before Fill so the grid reads from the same
        ' database Form1 points to.
        CompanyTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.CompanyTBLTableAdapter.Fill(Me.DordaFenDBDataSet.CompanyTBL)

        con20.ConnectionString = Form1.DTConText.Text
        If con20.State = ConnectionState.Open Then con20.Close()
        con20.Open()
        cmd20 = con20.CreateCommand
        cmd20.CommandType = CommandType.Text
        cmd20.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'Branches'"
        cmd20.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        cmd20.ExecuteNonQuery()
        Dim DR20 As SqlDataReader
        DR20 = cmd20.ExecuteReader
        ' Only the first matching row is read; if no row exists, perviewtxt keeps whatever text it
        ' already had.
        If DR20.Read Then
            perviewtxt.Text = DR20(0).ToString
        End If
        con20.Close()

        con21.ConnectionString = Form1.DTConText.Text
        If con21.State = ConnectionState.Open Then con21.Close()
        con21.Open()
        cmd21 = con21.CreateCommand
        cmd21.CommandType = CommandType.Text
        ' Same pattern as above: PNew goes into pernewtxt, which NewBtn checks.
        cmd21.CommandText = "SELECT PNew FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'Branches'"
        cmd21.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        cmd21.ExecuteNonQuery()
        Dim DR21 As SqlDataReader
        DR21 = cmd21.ExecuteReader
        If DR21.Read Then
            pernewtxt.Text = DR21(0).ToString
        End If
        con21.Close()

        con22.ConnectionString = Form1.DTConText.Text
        If con22.State = ConnectionState.Open Then con22.Close()
        con22.Open()
        cmd22 = con22.CreateCommand
        cmd22.CommandType = CommandType.Text
        ' PEdit goes into peredittxt, which EditBtn checks.
        cmd22.CommandText = "SELECT PEdit FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'Branches'"
        cmd22.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        cmd22.ExecuteNonQuery()
        Dim DR22 As SqlDataReader
        DR22 = cmd22.ExecuteReader
        If DR22.Read Then
            peredittxt.Text = DR22(0).ToString
        End If
        con22.Close()

        con23.ConnectionString = Form1.DTConText.Text
        If con23.State = ConnectionState.Open Then con23.Close()
        con23.Open()
        cmd23 = con23.CreateCommand
        cmd23.CommandType = CommandType.Text
        ' PDelete goes into perdeltxt.
        cmd23.CommandText = "SELECT PDelete FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'Branches'"
        cmd23.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        cmd23.ExecuteNonQuery()
        Dim DR23 As SqlDataReader
        DR23 = cmd23.ExecuteReader
        If DR23.Read Then
            perdeltxt.Text = DR23(0).ToString
        End If
        con23.Close()

        ' This default matches the first mode in SearchText2_TextChanged, so typing filters on
        ' ComBranch until another mode is chosen.
        ItemSearchModeComboBox.Text = "Branch ID Search"

    End Sub

    ''' <summary>
    ''' Validate commits the pending control edit and EndEdit commits the current row, so UpdateAll
    ''' sees both before writing the dataset back.
    ''' </summary>
    Private Sub CompanyTBLBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles CompanyTBLBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.CompanyTBLBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)
    End Sub

    Private Sub BranchesFrm_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub

    Private Sub NewBtn_Click(sender As Object, e As EventArgs) Handles NewBtn.Click
        ' Only the exact text "Block" denies; any other value, including empty, opens NewBranch as
        ' an MDI child and closes this list.
        If pernewtxt.Text = "Block" Then
            MsgBox("User permission denied")
        Else

            NewBranch.MdiParent = MdiMainFrm
            NewBranch.Show()
            Me.Close()

        End If
    End Sub

    Private Sub EditBtn_Click(sender As Object, e As EventArgs) Handles EditBtn.Click
        If peredittxt.Text = "Block" Then
            MsgBox("User permission denied")
        ElseIf CompanyTBLDataGridView.CurrentRow IsNot Nothing Then
            EditBranch.BranchIDTXT.Text = CStr(CompanyTBLDataGridView.CurrentRow.Cells(0).Value)
            EditBranch.MdiParent = MdiMainFrm
            EditBranch.Show()
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' The timer is disabled on both paths, so the view check runs on the first tick only and
    ''' closes the form if viewing is blocked.
    ''' </summary>
    Private Sub PermissionTimer_Tick(sender As Object, e As EventArgs) Handles PermissionTimer.Tick
        If perviewtxt.Text = "Block" Then
            PermissionTimer.Enabled = False
            MsgBox("User permission denied.")
            Me.Close()
        End If
        PermissionTimer.Enabled = False
    End Sub

    Private Sub SearchText2_TextChanged(sender As Object, e As EventArgs) Handles SearchText2.TextChanged
        ' Any error while building the filter, such as typed text containing a quote, jumps to L0
        ' and leaves the previous filter in place.
        On Error GoTo L0

        If ItemSearchModeComboBox.Text = "Branch ID Search" Then
            ' Example: typing "ab" gives ComBranch Like '%ab%', keeping rows whose branch contains
            ' "ab"; a mode text matching none of the three leaves the filter unchanged.
            CompanyTBLBindingSource.Filter = "ComBranch Like '%" & SearchText2.Text & "%'"

        End If

        If ItemSearchModeComboBox.Text = "Branch Name Search" Then
            CompanyTBLBindingSource.Filter = "ComName Like '%" & SearchText2.Text & "%'"

        End If

        If ItemSearchModeComboBox.Text = "TAX Number Search" Then
            CompanyTBLBindingSource.Filter = "ComTaxNo Like '%" & SearchText2.Text & "%'"

        End If
L0:
    End Sub

    ''' <summary>
    ''' Only focus moves here; the filter is reapplied in the new mode only when the search text
    ''' next changes.
    ''' </summary>
    Private Sub ItemSearchModeComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ItemSearchModeComboBox.SelectedIndexChanged
        SearchText2.Focus()
    End Sub
End Class
