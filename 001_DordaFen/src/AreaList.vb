' Lists party areas in a grid and, as the grid's current cell moves, loads the ledger heads whose
' area matches the selected row. A text box filters the list by name. Loading the form, and each
' new, edit or delete action, first reads the user's flag for "Area Of Party" from UsrPrmiss and
' stops when that flag is "Block". Most queries take their connection text from Form1.DTConText,
' but the delete itself uses MdiMainFrm.DTConText. New and edit open NewArea or EditArea as MDI
' children, while delete refuses areas used in TransactionsTBL and then refills the grid.
Imports System.Data.SqlClient

Public Class AreaList
    ''' <summary>
    ''' Each permission check and each delete step has its own connection and command pair; the
    ''' command is replaced by CreateCommand on every call, so parameters never pile up across
    ''' clicks.
    ''' </summary>
    Dim con21 As New SqlConnection
    Dim cmd21 As New SqlCommand
    Dim con20 As New SqlConnection
    Dim cmd20 As New SqlCommand
    Dim con22 As New SqlConnection
    Dim cmd22 As New SqlCommand
    Dim con23 As New SqlConnection
    Dim cmd23 As New SqlCommand
    Dim con2 As New SqlConnection
    Dim cmd2 As New SqlCommand
    Dim con6 As New SqlConnection
    Dim cmd6 As New SqlCommand
    Dim con As New SqlConnection
    Dim cmd As New SqlCommand

    ''' <summary>
    ''' Drag state for moving the form by MoveLbl; mousex and mousey hold the cursor's offset from
    ''' the form's top-left corner, taken at mouse down.
    ''' </summary>
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer

    ''' <summary>
    ''' Keeps the press-time offset while dragging, e.g. Left 100 with the cursor at 130 gives
    ''' mousex 30, so a cursor at 200 puts Left at 170.
    ''' </summary>
    Private Sub MoveLbl_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseMove
        If drag Then
            Me.Top = Cursor.Position.Y - mousey
            Me.Left = Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub MoveLbl_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseDown
        drag = True
        mousex = Cursor.Position.X - Me.Left
        mousey = Cursor.Position.Y - Me.Top
    End Sub

    Private Sub MoveLbl_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseUp
        ' Ends the drag and repaints the form.
        drag = False
        Me.Refresh()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Blocks the whole list when the user's view flag is "Block", otherwise fills the area table
    ''' through the designer adapter.
    ''' </summary>
    Private Sub AreaList_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        con20.ConnectionString = Form1.DTConText.Text
        If con20.State = ConnectionState.Open Then
            con20.Close()
        End If
        con20.Open()
        cmd20 = con20.CreateCommand
        cmd20.CommandType = CommandType.Text
        cmd20.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = '" & "Area Of Party" & "'"
        cmd20.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        cmd20.ExecuteNonQuery()
        Dim PerView As String
        Dim dr20 As SqlDataReader = cmd20.ExecuteReader()
        ' With no matching permission row PerView stays Nothing; VB compares Nothing as an empty
        ' string, so the check below is False and the form still loads.
        If dr20.Read() Then
            PerView = dr20.Item(0).ToString
        End If
        con20.Close()
        If PerView = "Block" Then
            MsgBox("User permission denied.")
            Exit Sub
        End If

        ' Points the adapter at the same database as the permission query before filling.
        Me.AreaPartyTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.AreaPartyTBLTableAdapter.Fill(Me.DordaFenDBDataSet.AreaPartyTBL)

    End Sub

    Private Sub AreaList_Activated(sender As Object, e As EventArgs) Handles Me.Activated

        ' Resizes the rectangle to the form's full size on each activation, so it still covers the
        ' form after any size change.
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0

    End Sub

    Private Sub AreaPartyTBLBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles AreaPartyTBLBindingNavigatorSaveItem.Click
        ' Validate commits the control being edited, EndEdit pushes the pending row into the
        ' DataTable, and only then can UpdateAll send every changed table in the dataset to the
        ' database.
        Me.Validate()
        Me.AreaPartyTBLBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub

    Private Sub FillByLedAreaToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByLedAreaToolStripButton.Click
        Try
            ' Loads ledger heads for the area typed in the tool strip box; any failure is shown as
            ' a message instead of being thrown.
            Me.LedgerHeadTblTableAdapter.FillByLedArea(Me.DordaFenDBDataSet.LedgerHeadTbl, Me.LedAreaToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub AreaPartyTBLDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles AreaPartyTBLDataGridView.CellContentClick

    End Sub

    Private Sub AreaPartyTBLDataGridView_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles AreaPartyTBLDataGridView.CellEnter

        ' Any error here, such as no current row or an empty cell, jumps to L0 and leaves the
        ' ledger grid as it was.
        On Error GoTo L0
        Me.LedgerHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        ' Cell 0 holds the area name, so the ledger list follows the selected area row.
        Me.LedgerHeadTblTableAdapter.FillByLedArea(Me.DordaFenDBDataSet.LedgerHeadTbl, Me.AreaPartyTBLDataGridView.CurrentRow.Cells(0).Value)
L0:

    End Sub

    Private Sub NewBtn_Click(sender As Object, e As EventArgs) Handles NewBtn.Click

        con21.ConnectionString = Form1.DTConText.Text
        If con21.State = ConnectionState.Open Then
            con21.Close()
        End If
        con21.Open()
        cmd21 = con21.CreateCommand
        cmd21.CommandType = CommandType.Text
        cmd21.CommandText = "SELECT PNew FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = '" & "Area Of Party" & "'"
        cmd21.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        cmd21.ExecuteNonQuery()
        Dim PerAdd As String
        Dim dr21 As SqlDataReader = cmd21.ExecuteReader()
        If dr21.Read() Then
            PerAdd = dr21.Item(0).ToString
        End If
        con21.Close()
        If PerAdd = "Block" Then
            MsgBox("User permission denied.")
            Exit Sub
        End If
        ' Runs only after the PNew flag check passes.
        NewArea.MdiParent = MdiMainFrm
        NewArea.Show()

    End Sub

    Private Sub EditBtn_Click(sender As Object, e As EventArgs) Handles EditBtn.Click
        con22.ConnectionString = Form1.DTConText.Text
        If con22.State = ConnectionState.Open Then
            con22.Close()
        End If
        con22.Open()
        cmd22 = con22.CreateCommand
        cmd22.CommandType = CommandType.Text
        cmd22.CommandText = "SELECT PEdit FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = '" & "Area Of Party" & "'"
        cmd22.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        cmd22.ExecuteNonQuery()
        Dim PerEdit As String
        Dim dr22 As SqlDataReader = cmd22.ExecuteReader()
        If dr22.Read() Then
            PerEdit = dr22.Item(0).ToString
        End If
        con22.Close()
        If PerEdit = "Block" Then
            MsgBox("User permission denied.")
            Exit Sub
        End If
        ' Nothing is selected, so there is no area to edit.
        If Me.AreaPartyTBLDataGridView.CurrentRow Is Nothing Then
            Exit Sub
        End If
        EditArea.MdiParent = MdiMainFrm
        EditArea.TextBox1.Text = Me.AreaPartyTBLDataGridView.CurrentRow.Cells(0).Value
        ' Both boxes get the selected name; oldarea keeps it as it was when chosen while TextBox1
        ' may be changed.
        EditArea.oldarea.Text = Me.AreaPartyTBLDataGridView.CurrentRow.Cells(0).Value
        EditArea.Show()
        ' Cell 1 of the area row fills the combo box after the form is shown.
        EditArea.ComboBox1.Text = Me.AreaPartyTBLDataGridView.CurrentRow.Cells(1).Value

    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged

        ' Doubling each quote keeps a typed apostrophe from ending the filter's string literal,
        ' e.g. "O'Hara" becomes PartyAreaName Like '%O''Hara%'.
        AreaPartyTBLBindingSource.Filter = "PartyAreaName Like '%" & Replace(Me.TextBox1.Text, "'", "''") & "%'"

    End Sub

    Private Sub DeleteBtn_Click(sender As Object, e As EventArgs) Handles DeleteBtn.Click
        con23.ConnectionString = Form1.DTConText.Text
        If con23.State = ConnectionState.Open Then
            con23.Close()
        End If
        con23.Open()
        cmd23 = con23.CreateCommand
        cmd23.CommandType = CommandType.Text
        cmd23.CommandText = "SELECT PDelete FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = '" & "Area Of Party" & "'"
        cmd23.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        cmd23.ExecuteNonQuery()
        Dim PerDelete As String
        Dim dr23 As SqlDataReader = cmd23.ExecuteReader()
        If dr23.Read() Then
            PerDelete = dr23.Item(0).ToString
        End If
        con23.Close()
        If PerDelete = "Block" Then
            MsgBox("User permission denied.")
            Exit Sub
        End If
        If Me.AreaPartyTBLDataGridView.CurrentRow Is Nothing Then
            Exit Sub
        End If
        Dim AreaCon As String
        Dim msg As Integer
        ' Only Yes deletes; No and Cancel fall through the cases below doing nothing.
        msg = MsgBox("Do You Want To Delete This Area ? " + Me.AreaPartyTBLDataGridView.CurrentRow.Cells(0).Value, vbYesNoCancel, "Message")
        Select Case msg
            Case vbYes
                con2.ConnectionString = Form1.DTConText.Text
                If con2.State = ConnectionState.Open Then
                    con2.Close()
                End If
                con2.Open()
                cmd2 = con2.CreateCommand
                cmd2.CommandType = CommandType.Text
                ' Any transaction row carrying this area name makes AreaCon non-empty and blocks
                ' the delete.
                cmd2.CommandText = "Select MArea FROM TransactionsTBL WHERE MArea = @MArea"
                cmd2.Parameters.AddWithValue("@MArea", Convert.ToString(Me.AreaPartyTBLDataGridView.CurrentRow.Cells(0).Value))
                cmd2.ExecuteNonQuery()
                Dim dr2 As SqlDataReader = cmd2.ExecuteReader()
                If dr2.Read() Then
                    AreaCon = dr2.Item(0).ToString
                End If
                con2.Close()
                ' An empty AreaCon means no transaction row was read, so the area row can be
                ' removed.
                If AreaCon <> "" Then
                    MsgBox("Cant Delete, This Area connected with Transactions.")

                Else
                    ' Connection text here comes from MdiMainFrm rather than Form1, with Persist
                    ' Security Info appended.
                    con6.ConnectionString = MdiMainFrm.DTConText.Text & ";Persist Security Info=True"
                    If con6.State = ConnectionState.Open Then
                        con6.Close()
                    End If
                    con6.Open()
                    cmd6 = con6.CreateCommand
                    cmd6.CommandType = CommandType.Text
                    cmd6.CommandText = "delete FROM AreaPartyTBL where PartyAreaName = @PartyAreaName"
                    cmd6.Parameters.AddWithValue("@PartyAreaName", Convert.ToString(Me.AreaPartyTBLDataGridView.CurrentRow.Cells(0).Value))

                    cmd6.ExecuteNonQuery()
                    con6.Close()
                    ' A failed refill after the delete jumps to L0, leaving the grid unchanged
                    ' though the row is already gone from the database.
                    On Error GoTo L0
                    Me.AreaPartyTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    Me.AreaPartyTBLTableAdapter.Fill(Me.DordaFenDBDataSet.AreaPartyTBL)
L0:

                End If
            ' Cancel and No leave the area and the grid untouched.
            Case vbCancel

            Case vbNo

        End Select
    End Sub
End Class
