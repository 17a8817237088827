' Shows the account group list and, for the group in the current grid row, the ledger heads of
' that type, after checking the user's permissions. Each database call takes its connection string
' from Form1.DTConText.Text. Permission checks read the UsrPrmiss row for the user shown in
' MdiMainFrm.UserLBL and the 'Accounts Groups' voucher: PView gates loading the list and PNew
' gates opening AccountGroupFrm. Dragging MoveLbl moves the form, and the navigator's save button
' writes grid edits back through TableAdapterManager.
Imports System.Data.SqlClient

Public Class AccgroupList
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
    ''' Set while the mouse button is held on MoveLbl; mousex and mousey hold the cursor's offset
    ''' from the form's top-left corner.
    ''' </summary>
    Private drag As Boolean
    Private mousex As Integer
    Private mousey As Integer
    ''' <summary>
    ''' With the cursor at X 600 and a stored offset of 100, Left becomes 500, so the form keeps the
    ''' same point under the cursor.
    ''' </summary>
    Private Sub MoveLbl_MouseMove(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseMove
        If drag Then
            Top = Cursor.Position.Y - mousey
            Left = Cursor.Position.X - mousex
        End If
    End Sub
    ''' <summary>
    ''' With the cursor at X 500 and Left at 400, mousex becomes 100.
    ''' </summary>
    Private Sub MoveLbl_MouseDown(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseDown
        drag = True
        mousex = Cursor.Position.X - Left
        mousey = Cursor.Position.Y - Top
    End Sub
    Private Sub MoveLbl_MouseUp(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseUp
        drag = False
        Me.Refresh()
    End Sub
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Close()
    End Sub
    Private Sub AccgroupList_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        con20.ConnectionString = Form1.DTConText.Text
        If con20.State = ConnectionState.Open Then con20.Close()
        con20.Open()
        cmd20 = con20.CreateCommand
        cmd20.CommandType = CommandType.Text
        cmd20.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'Accounts Groups'"
        cmd20.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        cmd20.ExecuteNonQuery()
        Dim dp20 As String
        Dim dr20 As SqlDataReader
        dr20 = cmd20.ExecuteReader
        ' If the user has no permission row, dp20 stays Nothing, which does not equal "Block" in
        ' VB, so the list still loads.
        If dr20.Read Then
            dp20 = dr20.Item(0).ToString
        End If
        con20.Close()
        If dp20 = "Block" Then
            MsgBox("User permission denied.")
            Exit Sub
        Else
            ' The adapter's connection is pointed at the current connection string before Fill, so
            ' the grid is read from the same database as the permission check.
            AccountGroupHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            Me.AccountGroupHeadTableAdapter.Fill(Me.DordaFenDBDataSet.AccountGroupHead)

        End If
    End Sub


    ''' <summary>
    ''' Stretches the border shape over the whole form each time the form is activated, so it
    ''' matches the current size.
    ''' </summary>
    Private Sub AccgroupList_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub

    ''' <summary>
    ''' Validate and EndEdit commit any pending cell edit to the dataset before UpdateAll saves it.
    ''' </summary>
    Private Sub AccountGroupHeadBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles AccountGroupHeadBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.AccountGroupHeadBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub

    Private Sub FillByLedLedgerTypeToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByLedLedgerTypeToolStripButton.Click
        Try
            Me.LedgerHeadTblTableAdapter.FillByLedLedgerType(Me.DordaFenDBDataSet.LedgerHeadTbl, LedLedgerTypeToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub


    Private Sub AccountGroupHeadDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles AccountGroupHeadDataGridView.CellContentClick

    End Sub

    ''' <summary>
    ''' Any error here, such as an empty or missing current row, jumps to L0 and skips the fill, so
    ''' the ledger grid keeps its previous rows.
    ''' </summary>
    Private Sub AccountGroupHeadDataGridView_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles AccountGroupHeadDataGridView.CellEnter
        On Error GoTo L0
        LedgerHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        ' The first cell of the selected group row is passed as the ledger type to filter ledger
        ' heads.
        Me.LedgerHeadTblTableAdapter.FillByLedLedgerType(Me.DordaFenDBDataSet.LedgerHeadTbl, CStr(AccountGroupHeadDataGridView.CurrentRow.Cells(0).Value))
L0:
    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged
        ' Doubling quotes keeps the typed text inside the filter's string literal, so O'Neil
        ' becomes 'O''Neil' and matches group names containing it.
        AccountGroupHeadBindingSource.Filter = "GroupName Like '%" & TextBox1.Text.Replace("'", "''") & "%'"
    End Sub

    Private Sub NewBtn_Click(sender As Object, e As EventArgs) Handles NewBtn.Click
        con21.ConnectionString = Form1.DTConText.Text
        If con21.State = ConnectionState.Open Then con21.Close()
        con21.Open()
        cmd21 = con21.CreateCommand
        cmd21.CommandType = CommandType.Text
        cmd21.CommandText = "SELECT PNew FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'Accounts Groups'"
        cmd21.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        cmd21.ExecuteNonQuery()
        Dim dp21 As String
        Dim dr21 As SqlDataReader
        dr21 = cmd21.ExecuteReader
        If dr21.Read Then
            dp21 = dr21.Item(0).ToString
        End If
        con21.Close()
        ' As on load, a missing permission row leaves dp21 as Nothing, and the form opens.
        If dp21 = "Block" Then
            MsgBox("User permission denied.")
            Exit Sub
        Else

            ' The form is opened as a child of the main MDI window.
            AccountGroupFrm.MdiParent = MdiMainFrm
            AccountGroupFrm.Show()

        End If

    End Sub

End Class
