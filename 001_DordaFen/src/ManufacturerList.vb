' Shows the manufacturer table in a grid and puts viewing, adding, editing and deleting behind
' per-user permission rows. Each check reads one column from UsrPrmiss for the user name shown on
' the main MDI form, using its own connection and command field. Only the text "Block" denies the
' action; any other value, or no row at all, lets it proceed. Deletion also requires that no
' transaction or item references the manufacturer, then removes the row and refills the grid.
' Entering a grid cell reloads the item table for that manufacturer, and the search box filters
' the grid through the binding source.
Imports System.Data.SqlClient
Public Class ManufacturerList
    ''' <summary>
    ''' Each action uses its own connection and command pair. All but the delete take their
    ''' connection string from Form1's text box at the moment of the click, so that form must
    ''' already hold a usable string.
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
    ''' Dragging state for moving the window by MoveLbl. mousex and mousey hold the cursor's offset
    ''' from the form's top-left corner, captured on mouse down.
    ''' </summary>
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer
    Private Sub MoveLbl_MouseMove(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseMove
        If drag Then
            ' Subtracting the stored offset keeps the same point of the form under the cursor. For
            ' example, a cursor at (500,300) with an offset of (40,10) puts the form at left 460,
            ' top 290.
            Top = Windows.Forms.Cursor.Position.Y - mousey
            Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub
    Private Sub MoveLbl_MouseDown(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseDown
        drag = True
        ' Screen coordinates are used here and in MouseMove alike, so the offset matches the
        ' form's Left and Top, which are also in screen terms.
        mousex = Windows.Forms.Cursor.Position.X - Left
        mousey = Windows.Forms.Cursor.Position.Y - Top
    End Sub
    Private Sub MoveLbl_MouseUp(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseUp
        ' Clearing the flag stops later MouseMove events from moving the form.
        drag = False
        Me.Refresh()
    End Sub

    Private Sub ManufacturerList_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        con20.ConnectionString = Form1.DTConText.Text
        If con20.State = ConnectionState.Open Then con20.Close()
        con20.Open()
        cmd20 = con20.CreateCommand
        cmd20.CommandType = CommandType.Text
        ' The literal 'Manufacturers Of Products' selects this screen's permission row. The same
        ' literal is used by all four checks in this form, so it must match the stored value
        ' exactly.
        cmd20.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'Manufacturers Of Products'"
        cmd20.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        cmd20.ExecuteNonQuery()
        Dim UserView As String
        Dim dr22 As SqlDataReader
        dr22 = cmd20.ExecuteReader()
        ' With no matching row, UserView stays Nothing, which VB compares as unequal to "Block",
        ' so viewing is allowed.
        If dr22.Read Then
            UserView = dr22.Item(0).ToString()
        End If
        con20.Close()
        ' When blocked, the form still opens, but its grid is never filled.
        If UserView = "Block" Then
            MsgBox("User permission denied.")
        Else
            ' The adapter is pointed at the same connection string before Fill, so the grid reads
            ' the database the permission came from.
            Me.ManufacturerTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            Me.ManufacturerTblTableAdapter.Fill(Me.DordaFenDBDataSet.ManufacturerTbl)
        End If

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Validate commits the cell being edited, EndEdit pushes the binding source's pending row into
    ''' the dataset, and UpdateAll then writes the changes. Skipping the first two steps would leave
    ''' the last edit unsaved.
    ''' </summary>
    Private Sub ManufacturerTblBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles ManufacturerTblBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.ManufacturerTblBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)
    End Sub

    Private Sub NewBtn_Click(sender As Object, e As EventArgs) Handles NewBtn.Click
        con21.ConnectionString = Form1.DTConText.Text
        If con21.State = ConnectionState.Open Then con21.Close()
        con21.Open()
        cmd21 = con21.CreateCommand
        cmd21.CommandType = CommandType.Text
        ' Same pattern as the view check, but reading the PNew column. On success, the
        ' new-manufacturer form opens as an MDI child of the main frame.
        cmd21.CommandText = "SELECT PNew FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'Manufacturers Of Products'"
        cmd21.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        cmd21.ExecuteNonQuery()
        Dim UserNew As String
        Dim dr23 As SqlDataReader
        dr23 = cmd21.ExecuteReader()
        If dr23.Read Then
            UserNew = dr23.Item(0).ToString()
        End If
        con21.Close()
        If UserNew = "Block" Then
            MsgBox("User permission denied.")
        Else
            NewManufactrurer.MdiParent = MdiMainFrm
            NewManufactrurer.Show()
        End If
    End Sub

    Private Sub EditBtn_Click(sender As Object, e As EventArgs) Handles EditBtn.Click
        con22.ConnectionString = Form1.DTConText.Text
        If con22.State = ConnectionState.Open Then con22.Close()
        con22.Open()
        cmd22 = con22.CreateCommand
        cmd22.CommandType = CommandType.Text
        ' Same pattern, reading the PEdit column.
        cmd22.CommandText = "SELECT PEdit FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'Manufacturers Of Products'"
        cmd22.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        cmd22.ExecuteNonQuery()
        Dim UserEdit As String
        Dim dr24 As SqlDataReader
        dr24 = cmd22.ExecuteReader()
        If dr24.Read Then
            UserEdit = dr24.Item(0).ToString()
        End If
        con22.Close()
        If UserEdit = "Block" Then
            MsgBox("User permission denied.")
        Else
            ' With no selected row there is nothing to edit, so the method returns before the
            ' editor is shown.
            If ManufacturerTblDataGridView.CurrentRow Is Nothing Then Exit Sub
            EditManufacturer.MdiParent = MdiMainFrm
            EditManufacturer.Show()
            ' Both editor boxes receive the first cell of the current row, the manufacturer name
            ' that the delete also matches on.
            EditManufacturer.NewManufacturer.Text = ManufacturerTblDataGridView.CurrentRow.Cells(0).Value
            EditManufacturer.OldManufacturer.Text = ManufacturerTblDataGridView.CurrentRow.Cells(0).Value
        End If
    End Sub

    Private Sub DeleteBtn_Click(sender As Object, e As EventArgs) Handles DeleteBtn.Click
        ' Deletion is refused outright while the transaction voucher form is visible, before any
        ' permission query runs.
        If MainTransaction2.Visible = True Then
            MsgBox("Please Close Transaction Voucher Before Delete.")
            Exit Sub
        End If
        con23.ConnectionString = Form1.DTConText.Text
        If con23.State = ConnectionState.Open Then con23.Close()
        con23.Open()
        cmd23 = con23.CreateCommand
        cmd23.CommandType = CommandType.Text
        cmd23.CommandText = "SELECT PDelete FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'Manufacturers Of Products'"
        cmd23.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        cmd23.ExecuteNonQuery()
        Dim UserDeletePermission As String
        Dim dr25 As SqlDataReader
        dr25 = cmd23.ExecuteReader()
        If dr25.Read Then
            UserDeletePermission = dr25.Item(0).ToString()
        End If
        con23.Close()
        If UserDeletePermission = "Block" Then
            MsgBox("User permission denied.")
            ' A blocked user leaves here, before the confirmation prompt.
            Exit Sub
        End If
        ' Only Yes continues; No and Cancel fall into empty cases and do nothing.
        Select Case MsgBox("Do You Want To Delete This Manufacturer ?", MsgBoxStyle.YesNoCancel, "Message")
            Case MsgBoxResult.Yes
                If ManufacturerTblDataGridView.CurrentRow Is Nothing Then Exit Sub
                con2.ConnectionString = Form1.DTConText.Text
                If con2.State = ConnectionState.Open Then con2.Close()
                con2.Open()
                cmd2 = con2.CreateCommand
                cmd2.CommandType = CommandType.Text
                ' Any row in TransactionsTBL with this manufacturer counts as a reference. Only
                ' the first row is read, since existence is all that matters.
                cmd2.CommandText = "Select MManufacturer FROM TransactionsTBL WHERE MManufacturer = @ManufacturerName"
                cmd2.Parameters.AddWithValue("@ManufacturerName", Convert.ToString(ManufacturerTblDataGridView.CurrentRow.Cells(0).Value))
                cmd2.ExecuteNonQuery()
                Dim utransunit As String
                Dim dr16 As SqlDataReader
                dr16 = cmd2.ExecuteReader()
                If dr16.Read Then
                    utransunit = dr16.Item(0).ToString()
                End If
                con2.Close()
                ' With no row, utransunit stays Nothing, which VB treats as equal to "", so the
                ' check passes and the item check runs next.
                If (utransunit <> "") Then
                    MsgBox("Cant Delete, This Unit connected with Transactions.")
                Else
                    con3.ConnectionString = Form1.DTConText.Text
                    If con3.State = ConnectionState.Open Then con3.Close()
                    con3.Open()
                    cmd3 = con3.CreateCommand
                    cmd3.CommandType = CommandType.Text
                    ' Same existence test against ItemHeadTbl; the delete happens only when both
                    ' tables have no reference.
                    cmd3.CommandText = "Select ItemManufacturer FROM ItemHeadTbl WHERE ItemManufacturer = @ManufacturerName"
                    cmd3.Parameters.AddWithValue("@ManufacturerName", Convert.ToString(ManufacturerTblDataGridView.CurrentRow.Cells(0).Value))
                    cmd3.ExecuteNonQuery()
                    Dim uitem As String
                    Dim dr17 As SqlDataReader
                    dr17 = cmd3.ExecuteReader()
                    If dr17.Read Then
                        uitem = dr17.Item(0).ToString()
                    End If
                    con3.Close()
                    If uitem <> "" Then
                        MsgBox("Cant Delete, This unit connected with items.")
                    Else
                        ' This connection string comes from MdiMainFrm's text box rather than
                        ' Form1's, with Persist Security Info appended.
                        con6.ConnectionString = MdiMainFrm.DTConText.Text & ";Persist Security Info=True"
                        If con6.State = ConnectionState.Open Then con6.Close()
                        con6.Open()
                        cmd6 = con6.CreateCommand
                        cmd6.CommandType = CommandType.Text
                        ' Removes every row whose name equals the selected cell's value.
                        cmd6.CommandText = "delete FROM ManufacturerTbl where ManufacturerName = @ManufacturerName"
                        cmd6.Parameters.AddWithValue("@ManufacturerName", Convert.ToString(ManufacturerTblDataGridView.CurrentRow.Cells(0).Value))
                        cmd6.ExecuteNonQuery()
                        con6.Close()
                        ' Refilling reloads the grid from the database so the deleted row
                        ' disappears.
                        Me.ManufacturerTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                        Me.ManufacturerTblTableAdapter.Fill(Me.DordaFenDBDataSet.ManufacturerTbl)
                    End If
                End If
            Case MsgBoxResult.Cancel
            Case MsgBoxResult.No
        End Select
    End Sub

    Private Sub ManufacturerList_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' Each time the form is activated, the border shape is resized to cover the whole form
        ' from its top-left corner.
        RectangleShape2.Width = Width
        RectangleShape2.Height = Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub

    Private Sub SearchText2_TextChanged(sender As Object, e As EventArgs) Handles SearchText2.TextChanged
        ' The filter uses DataColumn expression syntax. For example, typing O'Ne% gives
        ' ManufacturerName Like '%O''Ne[%]%'.
        ManufacturerTblBindingSource.Filter = "ManufacturerName Like '%" & EscapeFilterValue(SearchText2.Text) & "%'"
    End Sub

    ''' <summary>
    ''' Escapes user text for a Like filter. It doubles single quotes so they cannot end the string
    ''' literal, and wraps [, ], * and % in brackets so they match literally instead of acting as
    ''' wildcards or brackets.
    ''' </summary>
    Private Function EscapeFilterValue(value As String) As String
        Dim result As String = ""
        For Each ch As Char In value
            If ch = "'"c Then
                result &= "''"
            ElseIf ch = "["c OrElse ch = "]"c OrElse ch = "*"c OrElse ch = "%"c Then
                result &= "[" & ch & "]"
            Else
                result &= ch
            End If
        Next
        Return result
    End Function

    Private Sub FillByItemManufacturerToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByItemManufacturerToolStripButton.Click
        Try
            ' Errors from the fill are shown in a message box instead of being raised to the
            ' caller.
            Me.ItemHeadTblTableAdapter.FillByItemManufacturer(Me.DordaFenDBDataSet.ItemHeadTbl, Me.ItemManufacturerToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub ManufacturerTblDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles ManufacturerTblDataGridView.CellContentClick

    End Sub

    Private Sub ManufacturerTblDataGridView_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles ManufacturerTblDataGridView.CellEnter
        ' Any error, for example when there is no current row yet, jumps to L0, and the handler
        ' simply ends.
        On Error GoTo L0
        ItemHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        ' Each cell entry reloads the item table with the selected row's manufacturer, so the item
        ' view follows the grid selection.
        ItemHeadTblTableAdapter.FillByItemManufacturer(DordaFenDBDataSet.ItemHeadTbl, ManufacturerTblDataGridView.CurrentRow.Cells(0).Value)
L0:
    End Sub
End Class
