' A window that lists racks (product locations) from RackHeadTbl, shows the items held in the
' selected rack, and checks per-user permissions before each action. Loading, New, Edit and Delete
' each first read one column (PView, PNew, PEdit or PDelete) from UsrPrmiss for the logged-in user
' and the 'Rack Or Product Location' voucher, and stop only when that value is "Block". Deleting
' also checks TransactionsTBL and then ItemHeadTbl for the rack, deletes it only if neither refers
' to it, and then refills the list. Dragging MoveLbl moves the form.
Imports System.Data.SqlClient
Imports System.Text.RegularExpressions

Public Class RackList
    ''' <summary>
    ''' Each connection and command pair serves one handler: 20 for load, 21 for New, 22 for Edit,
    ''' 23 for the delete permission, 2 and 3 for the reference checks, and 6 for the delete itself.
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
    ''' drag is True only between MouseDown and MouseUp on MoveLbl, and mousex and mousey hold the
    ''' cursor's offset from the form's top-left corner.
    ''' </summary>
    Dim drag As Boolean
    Dim mousex, mousey As Integer
    Private Sub MoveLbl_MouseMove(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseMove
        If drag Then
            ' Keeps the grab point under the cursor: if Left is 100 and the press happens at
            ' screen X 130, mousex is 30, and moving the cursor to 200 puts Left at 170.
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

    Private Sub RackList_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        con20.ConnectionString = Form1.DTConText.Text
        If con20.State = ConnectionState.Open Then
            con20.Close()
        End If
        ' Any earlier open state is closed first, so Open never runs on a connection that is
        ' already open.
        con20.Open()
        cmd20 = con20.CreateCommand
        cmd20.CommandType = CommandType.Text
        cmd20.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @user and PVoucher = 'Rack Or Product Location'"
        cmd20.Parameters.AddWithValue("@user", MdiMainFrm.UserLBL.Text)
        ' This result is discarded; the value is taken from the reader below, which runs the same
        ' query again.
        cmd20.ExecuteNonQuery()
        Dim v20 As String
        Dim dr20 As SqlDataReader
        dr20 = cmd20.ExecuteReader
        ' If the user has no row, v20 stays Nothing, and VB compares Nothing as an empty string,
        ' so "Block" = v20 is False and the window loads.
        If dr20.Read Then
            v20 = dr20.Item(0).ToString
        End If
        con20.Close()
        ' Only the exact value "Block" denies access; any other text, including an empty value,
        ' allows it.
        If "Block" = v20 Then
            MsgBox("User permission denied.")
            Exit Sub
        Else :
            ' The adapter is pointed at the same connection string before Fill, so the grid reads
            ' the same database that the permission check used.
            Me.RackHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            Me.RackHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.RackHeadTbl)
        End If
    End Sub

    Private Sub RackList_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' Stretches RectangleShape2 over the whole client area each time the form is activated, so
        ' it matches the current size.
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub
    Private Sub RackHeadTblBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles RackHeadTblBindingNavigatorSaveItem.Click
        ' Validate commits the edit in the active control, EndEdit pushes the current row into the
        ' dataset, and only then can UpdateAll write the pending changes.
        Me.Validate()
        Me.RackHeadTblBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)
    End Sub
    Private Sub NewBtn_Click(sender As Object, e As EventArgs) Handles NewBtn.Click
        con21.ConnectionString = Form1.DTConText.Text
        If con21.State = ConnectionState.Open Then
            con21.Close()
        End If
        con21.Open()
        cmd21 = con21.CreateCommand
        cmd21.CommandType = CommandType.Text
        cmd21.CommandText = "SELECT PNew FROM UsrPrmiss WHERE PerUserName = @user and PVoucher = 'Rack Or Product Location'"
        cmd21.Parameters.AddWithValue("@user", MdiMainFrm.UserLBL.Text)
        cmd21.ExecuteNonQuery()
        Dim v21 As String
        Dim dr21 As SqlDataReader
        dr21 = cmd21.ExecuteReader
        If dr21.Read Then
            v21 = dr21.Item(0).ToString
        End If
        con21.Close()
        ' Same rule as on load, applied to the PNew column: a missing row or any value other than
        ' "Block" opens NewRackFrm.
        If "Block" = v21 Then
            MsgBox("User permission denied.")
            Exit Sub
        Else :
            NewRackFrm.MdiParent = MdiMainFrm
            NewRackFrm.Show()
        End If
    End Sub
    Private Sub FillByItemRackToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByItemRackToolStripButton.Click
        Try
            ' Errors from the query, for example a bad connection, are shown in a message box
            ' rather than raised.
            Me.ItemHeadTblTableAdapter.FillByItemRack(Me.DordaFenDBDataSet.ItemHeadTbl, ItemRackToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub RackHeadTblDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles RackHeadTblDataGridView.CellContentClick

    End Sub

    Private Sub RackHeadTblDataGridView_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles RackHeadTblDataGridView.CellEnter
        ' Any error, such as CurrentRow being Nothing while the grid is empty or refilling, jumps
        ' to L0 and is ignored.
        On Error GoTo L0
        ItemHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        ' Cell 0 holds the rack name, which is matched against ItemRack to list that rack's items.
        ItemHeadTblTableAdapter.FillByItemRack(DordaFenDBDataSet.ItemHeadTbl, RackHeadTblDataGridView.CurrentRow.Cells(0).Value)
L0:
    End Sub

    Private Sub SearchText2_TextChanged(sender As Object, e As EventArgs) Handles SearchText2.TextChanged
        ' Bracket-wraps [, ], * and % so the DataView Like treats them as literal characters, and
        ' doubles quotes so the literal stays closed. For example, A*1'x becomes RackName Like
        ' '%A[*]1''x%'. Empty text gives '%%', which matches every non-null name.
        RackHeadTblBindingSource.Filter = "RackName Like '%" & Regex.Replace(SearchText2.Text, "[\[\]\*%]", "[$0]").Replace("'", "''") & "%'"
    End Sub

    Private Sub EditBtn_Click(sender As Object, e As EventArgs) Handles EditBtn.Click
        con22.ConnectionString = Form1.DTConText.Text
        If con22.State = ConnectionState.Open Then
            con22.Close()
        End If
        con22.Open()
        cmd22 = con22.CreateCommand
        cmd22.CommandType = CommandType.Text
        cmd22.CommandText = "SELECT PEdit FROM UsrPrmiss WHERE PerUserName = @user and PVoucher = 'Rack Or Product Location'"
        cmd22.Parameters.AddWithValue("@user", MdiMainFrm.UserLBL.Text)
        cmd22.ExecuteNonQuery()
        Dim v22 As String
        Dim dr22 As SqlDataReader
        dr22 = cmd22.ExecuteReader
        If dr22.Read Then
            v22 = dr22.Item(0).ToString
        End If
        con22.Close()
        If "Block" = v22 Then
            MsgBox("User permission denied.")
            Exit Sub
        Else :
            ' With no selected row there is no rack to edit, so nothing opens.
            If RackHeadTblDataGridView.CurrentRow Is Nothing Then
                Exit Sub
            End If
            EditRack.MdiParent = MdiMainFrm
            EditRack.Show()
            ' RackTxt and oldrack both receive the current name, so the edit form holds the name
            ' as it was before any change.
            EditRack.RackTxt.Text = RackHeadTblDataGridView.CurrentRow.Cells(0).Value
            EditRack.oldrack.Text = RackHeadTblDataGridView.CurrentRow.Cells(0).Value
        End If
    End Sub

    Private Sub DeleteBtn_Click(sender As Object, e As EventArgs) Handles DeleteBtn.Click
        ' Deletion is refused while the MainTransaction2 form is visible.
        If MainTransaction2.Visible = True Then
            MsgBox("Please Close Transaction Voucher Before Delete.")
            Exit Sub
        End If
        con23.ConnectionString = Form1.DTConText.Text
        If con23.State = ConnectionState.Open Then
            con23.Close()
        End If
        con23.Open()
        cmd23 = con23.CreateCommand
        cmd23.CommandType = CommandType.Text
        cmd23.CommandText = "SELECT PDelete FROM UsrPrmiss WHERE PerUserName = @user and PVoucher = 'Rack Or Product Location'"
        cmd23.Parameters.AddWithValue("@user", MdiMainFrm.UserLBL.Text)
        cmd23.ExecuteNonQuery()
        Dim v23 As String
        Dim dr23 As SqlDataReader
        dr23 = cmd23.ExecuteReader
        If dr23.Read Then
            v23 = dr23.Item(0).ToString
        End If
        con23.Close()
        If "Block" = v23 Then
            MsgBox("User permission denied.")
            Exit Sub
        Else :
            ' Only Yes continues; the empty No and Cancel cases leave everything unchanged.
            Select Case MsgBox("Do You Want To Delete This Rack ?", MsgBoxStyle.YesNoCancel, "Message")
                Case MsgBoxResult.Yes
                    Dim mr As String
                    con2.ConnectionString = Form1.DTConText.Text
                    If con2.State = ConnectionState.Open Then
                        con2.Close()
                    End If
                    con2.Open()
                    cmd2 = con2.CreateCommand
                    cmd2.CommandType = CommandType.Text
                    cmd2.CommandText = "Select MRack FROM TransactionsTBL WHERE MRack = @rack"
                    ' Prefixing "" turns the cell value into a string for the parameter.
                    cmd2.Parameters.AddWithValue("@rack", "" & RackHeadTblDataGridView.CurrentRow.Cells(0).Value)
                    cmd2.ExecuteNonQuery()
                    Dim dr2 As SqlDataReader
                    dr2 = cmd2.ExecuteReader
                    If dr2.Read Then
                        mr = dr2.Item(0).ToString
                    End If
                    con2.Close()
                    ' Only the first matching row is read; with no match mr stays Nothing, which
                    ' compares equal to "", so the check passes.
                    If "" <> mr Then
                        MsgBox("Cant Delete, This Rack connected with Transactions.")
                        Exit Sub
                    Else :
                        Dim ri As String
                        con3.ConnectionString = Form1.DTConText.Text
                        If con3.State = ConnectionState.Open Then
                            con3.Close()
                        End If
                        con3.Open()
                        cmd3 = con3.CreateCommand
                        cmd3.CommandType = CommandType.Text
                        cmd3.CommandText = "Select ItemRack FROM ItemHeadTbl WHERE ItemRack = @rack"
                        cmd3.Parameters.AddWithValue("@rack", "" & RackHeadTblDataGridView.CurrentRow.Cells(0).Value)
                        cmd3.ExecuteNonQuery()
                        Dim dr3 As SqlDataReader
                        dr3 = cmd3.ExecuteReader
                        If dr3.Read Then
                            ri = dr3.Item(0).ToString
                        End If
                        con3.Close()
                        ' Same test as the transaction check, now against items still assigned to
                        ' this rack.
                        If "" <> ri Then
                            MsgBox("Cant Delete, This rack connected with items.")
                            Exit Sub
                        Else :
                            ' This connection string comes from MdiMainFrm, not Form1, and appends
                            ' Persist Security Info=True, which keeps any password in
                            ' ConnectionString after Open.
                            con6.ConnectionString = MdiMainFrm.DTConText.Text & ";Persist Security Info=True"
                            If con6.State = ConnectionState.Open Then
                                con6.Close()
                            End If
                            con6.Open()
                            cmd6 = con6.CreateCommand
                            cmd6.CommandType = CommandType.Text
                            cmd6.CommandText = "delete FROM RackHeadTbl where RackName = @rack"
                            cmd6.Parameters.AddWithValue("@rack", "" & RackHeadTblDataGridView.CurrentRow.Cells(0).Value)
                            cmd6.ExecuteNonQuery()
                            con6.Close()
                            ' Refilling from the database removes the deleted rack from the grid.
                            Me.RackHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                            Me.RackHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.RackHeadTbl)
                        End If
                    End If
                Case MsgBoxResult.Cancel
                Case MsgBoxResult.No
            End Select
        End If
    End Sub

End Class
