' Lists the units of measurement in UnitTbl in a grid, filters them by name, shows the items that
' use the selected unit, and opens forms to add or edit a unit or deletes one directly. Before it
' loads the grid, adds, edits or deletes, each handler reads the current user's flag for the 'Unit
' Of Measurement' voucher from UsrPrmiss and stops only when that flag is "Block". Almost every
' database call takes its connection string from Form1.DTConText. Deletion runs in a fixed order:
' the protected-row check, the open-voucher check, permission, confirmation, then two usage
' lookups that must both come back empty before the row is removed and the grid reloaded.
Imports System.Data.SqlClient

Public Class UnitOfMeasurementFrm
    ''' <summary>
    ''' Each permission check and each delete step has its own connection and command pair, and the
    ''' handler that uses it sets its connection string, opens it and closes it again.
    ''' </summary>
    Dim con20 As New SqlConnection
    Dim cmd20 As New SqlCommand
    Dim con21 As New SqlConnection
    Dim cmd21 As New SqlCommand
    Dim con22 As New SqlConnection
    Dim cmd22 As New SqlCommand
    Dim con23 As New SqlConnection
    Dim cmd23 As New SqlCommand
    Dim con2 As New SqlConnection
    Dim cmd2 As New SqlCommand
    Dim con3 As New SqlConnection
    Dim cmd3 As New SqlCommand
    Dim con6 As New SqlConnection
    Dim cmd6 As New SqlCommand
    ''' <summary>
    ''' Drag state for moving the window by MoveLbl. mousex and mousey hold the cursor's offset from
    ''' the form's top-left corner, captured on mouse-down.
    ''' </summary>
    Private drag As Boolean
    Private mousex As Integer
    Private mousey As Integer
    ''' <summary>
    ''' While dragging, the form keeps the mouse-down offset. For example, with the cursor at X=500
    ''' and Left=300 the offset is 200, so moving the cursor to X=550 sets Left to 350.
    ''' </summary>
    Private Sub MoveLbl_MouseMove(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseMove
        If drag Then
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub MoveLbl_MouseDown(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseDown
        drag = True
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub

    Private Sub MoveLbl_MouseUp(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseUp
        drag = False
        Me.Refresh()
    End Sub

    Private Sub UnitTblBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles UnitTblBindingNavigatorSaveItem.Click
        ' Validate commits the edit in the focused control, EndEdit pushes the current row into
        ' the dataset, and only then does UpdateAll write the pending changes of every table to
        ' the database.
        Me.Validate()
        Me.UnitTblBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)
    End Sub

    Private Sub UnitOfMeasurementFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' If the connection is still open from an earlier run, it is closed first so that Open
        ' does not fail.
        con20.ConnectionString = Form1.DTConText.Text
        If (con20.State = ConnectionState.Open) Then
            con20.Close()
        End If
        con20.Open()
        cmd20 = con20.CreateCommand
        cmd20.CommandType = CommandType.Text
        cmd20.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'Unit Of Measurement'"
        cmd20.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        cmd20.ExecuteNonQuery()
        Dim per20 As String
        Dim dr20 As SqlDataReader = cmd20.ExecuteReader()
        ' Only the first matching row is read. With no row, per20 stays Nothing.
        If dr20.Read() Then
            per20 = dr20.Item(0).ToString
        End If
        con20.Close()

        ' Nothing is not equal to "Block", so a user who has no UsrPrmiss row for this voucher
        ' still gets the grid loaded.
        If per20 = "Block" Then
            MsgBox("User permission denied.")
        Else
            ' The adapter is pointed at the current connection string before Fill, so the grid
            ' reads from the database that is in use at run time.
            Me.UnitTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            Me.UnitTblTableAdapter.Fill(Me.DordaFenDBDataSet.UnitTbl)
        End If
    End Sub
    ''' <summary>
    ''' Each time the form is activated, the rectangle is resized to the form's current size and
    ''' placed at its top-left corner.
    ''' </summary>
    Private Sub UnitOfMeasurementFrm_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub
    Private Sub SearchText2_TextChanged(sender As Object, e As EventArgs) Handles SearchText2.TextChanged
        ' Typing kg gives the filter UnitName Like '%kg%'. Single quotes are doubled so that a
        ' name containing an apostrophe still gives a valid filter expression.
        Me.UnitTblBindingSource.Filter = "UnitName Like '%" + SearchText2.Text.Replace("'", "''") + "%'"
    End Sub

    Private Sub FillByItemUnitToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByItemUnitToolStripButton.Click
        Try
            ' Any load error is shown to the user as a message and is not thrown on.
            Me.ItemHeadTblTableAdapter.FillByItemUnit(Me.DordaFenDBDataSet.ItemHeadTbl, Me.ItemUnitToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub UnitTblDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles UnitTblDataGridView.CellContentClick

    End Sub

    Private Sub UnitTblDataGridView_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles UnitTblDataGridView.CellEnter
        ' Any error, such as CurrentRow being Nothing while the grid is still being set up, jumps
        ' to L0 and ends the handler quietly, so the item list keeps its last contents.
        On Error GoTo L0
        Me.ItemHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        ' Loads the items whose unit is the name in the first cell of the current row, so the item
        ' grid follows the selected unit.
        Me.ItemHeadTblTableAdapter.FillByItemUnit(Me.DordaFenDBDataSet.ItemHeadTbl, UnitTblDataGridView.CurrentRow.Cells(0).Value)
L0:
    End Sub

    Private Sub NewBtn_Click(sender As Object, e As EventArgs) Handles NewBtn.Click
        con21.ConnectionString = Form1.DTConText.Text
        If (con21.State = ConnectionState.Open) Then
            con21.Close()
        End If
        con21.Open()
        cmd21 = con21.CreateCommand
        cmd21.CommandType = CommandType.Text
        cmd21.CommandText = "SELECT PNew FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'Unit Of Measurement'"
        cmd21.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        cmd21.ExecuteNonQuery()
        Dim per21 As String
        Dim dr21 As SqlDataReader = cmd21.ExecuteReader()
        If dr21.Read() Then
            per21 = dr21.Item(0).ToString
        End If
        con21.Close()
        ' As on load, only the value "Block" denies; a missing permission row opens NewUnit.
        If per21 = "Block" Then
            MsgBox("User permission denied.")
        Else
            NewUnit.MdiParent = MdiMainFrm
            NewUnit.Show()
        End If
    End Sub

    Private Sub EditBtn_Click(sender As Object, e As EventArgs) Handles EditBtn.Click

        ' With no row selected there is no unit to edit, so the handler returns before it checks
        ' permission.
        If UnitTblDataGridView.CurrentRow Is Nothing Then Exit Sub
        ' The "Unit Conversion" row is a protected default and can't be edited here; it is
        ' rejected before the database is touched.
        If UnitTblDataGridView.CurrentRow.Cells(0).Value = "Unit Conversion" Then
            MsgBox("Can't Edit Default Unit")
            Exit Sub
        End If

        con22.ConnectionString = Form1.DTConText.Text
        If (con22.State = ConnectionState.Open) Then
            con22.Close()
        End If
        con22.Open()
        cmd22 = con22.CreateCommand
        cmd22.CommandType = CommandType.Text
        cmd22.CommandText = "SELECT PEdit FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'Unit Of Measurement'"
        cmd22.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        cmd22.ExecuteNonQuery()
        Dim per22 As String
        Dim dr22 As SqlDataReader = cmd22.ExecuteReader()
        If dr22.Read() Then
            per22 = dr22.Item(0).ToString
        End If
        con22.Close()
        If per22 = "Block" Then
            MsgBox("User permission denied.")
        Else

            ' The form is shown before its fields are filled; OldUnit and NewUnit both start with
            ' the selected unit's name.
            EditUnit.MdiParent = MdiMainFrm
            EditUnit.Show()
            EditUnit.NewUnit.Text = UnitTblDataGridView.CurrentRow.Cells(0).Value
            EditUnit.OldUnit.Text = UnitTblDataGridView.CurrentRow.Cells(0).Value
        End If
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub DeleteBtn_Click(sender As Object, e As EventArgs) Handles DeleteBtn.Click
        If UnitTblDataGridView.CurrentRow Is Nothing Then Exit Sub
        If UnitTblDataGridView.CurrentRow.Cells(0).Value = "Unit Conversion" Then
            MsgBox("Can't Deete Default Unit")
            Exit Sub

        End If

        ' Deletion is refused while MainTransaction2 is visible.
        If MainTransaction2.Visible = True Then
            MsgBox("Please Close Transaction Voucher Before Delete.")
            Exit Sub
        End If

        con23.ConnectionString = Form1.DTConText.Text
        If (con23.State = ConnectionState.Open) Then
            con23.Close()
        End If
        con23.Open()
        cmd23 = con23.CreateCommand
        cmd23.CommandType = CommandType.Text
        cmd23.CommandText = "SELECT PDelete FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'Unit Of Measurement'"
        cmd23.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        cmd23.ExecuteNonQuery()
        Dim per23 As String
        Dim dr23 As SqlDataReader = cmd23.ExecuteReader()
        If dr23.Read() Then
            per23 = dr23.Item(0).ToString
        End If
        con23.Close()
        ' Unlike the other checks, a denial here exits at once, so the confirmation prompt is
        ' never shown.
        If per23 = "Block" Then
            MsgBox("User permission denied.")
            Exit Sub
        End If
        ' Only Yes goes on; Cancel and No leave the unit in place.
        Select Case MsgBox("Do You Want To Delete This Unit ?", MsgBoxStyle.YesNoCancel, "Message")
            Case MsgBoxResult.Yes
                Dim unitUsedInTransactions As String
                con2.ConnectionString = Form1.DTConText.Text
                If (con2.State = ConnectionState.Open) Then
                    con2.Close()
                End If
                con2.Open()
                cmd2 = con2.CreateCommand
                cmd2.CommandType = CommandType.Text
                cmd2.CommandText = "Select MUnit FROM TransactionsTBL WHERE MUnit = @Unit"
                cmd2.Parameters.AddWithValue("@Unit", UnitTblDataGridView.CurrentRow.Cells(0).Value)
                cmd2.ExecuteNonQuery()
                Dim dr2 As SqlDataReader = cmd2.ExecuteReader()
                ' Only the first match matters. Any row means the unit is in use.
                If dr2.Read() Then
                    unitUsedInTransactions = dr2.Item(0).ToString
                End If
                con2.Close()

                ' When no transaction row matched, unitUsedInTransactions is Nothing, which VB
                ' compares as equal to "", so the delete goes on.
                If unitUsedInTransactions <> "" Then
                    MsgBox("Cant Delete, This Unit connected with Transactions.")
                    Exit Sub
                End If

                Dim unitUsedInItems As String
                con3.ConnectionString = Form1.DTConText.Text
                If (con3.State = ConnectionState.Open) Then
                    con3.Close()
                End If
                con3.Open()
                cmd3 = con3.CreateCommand
                cmd3.CommandType = CommandType.Text
                ' Second guard: items whose ItemUnit is this unit also block the delete, checked
                ' in the same way as transactions.
                cmd3.CommandText = "Select ItemUnit FROM ItemHeadTbl WHERE ItemUnit = @Unit"
                cmd3.Parameters.AddWithValue("@Unit", UnitTblDataGridView.CurrentRow.Cells(0).Value)
                cmd3.ExecuteNonQuery()
                Dim dr3 As SqlDataReader = cmd3.ExecuteReader()
                If dr3.Read() Then
                    unitUsedInItems = dr3.Item(0).ToString
                End If
                con3.Close()

                If unitUsedInItems <> "" Then
                    MsgBox("Cant Delete, This unit connected with items.")
                    Exit Sub
                End If

                ' Unlike the other connections, this one takes MdiMainFrm.DTConText with ";Persist
                ' Security Info=True" appended.
                con6.ConnectionString = MdiMainFrm.DTConText.Text & ";Persist Security Info=True"
                If (con6.State = ConnectionState.Open) Then
                    con6.Close()
                End If
                con6.Open()
                cmd6 = con6.CreateCommand
                cmd6.CommandType = CommandType.Text
                ' Deletes every UnitTbl row with this name, not just the selected row.
                cmd6.CommandText = "delete FROM UnitTbl where UnitName = @Unit"
                cmd6.Parameters.AddWithValue("@Unit", UnitTblDataGridView.CurrentRow.Cells(0).Value)
                cmd6.ExecuteNonQuery()
                con6.Close()
                ' Reloads UnitTbl so the grid no longer shows the deleted unit.
                Me.UnitTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                Me.UnitTblTableAdapter.Fill(Me.DordaFenDBDataSet.UnitTbl)

            Case MsgBoxResult.Cancel

            Case MsgBoxResult.No

        End Select
    End Sub

    Private Sub UnitOfMeasurementFrm_AutoValidateChanged(sender As Object, e As EventArgs) Handles Me.AutoValidateChanged

    End Sub
End Class
