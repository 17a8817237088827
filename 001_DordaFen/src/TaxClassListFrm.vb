' Lists tax classes in a grid next to a grid of the items that use the selected class, with
' search, save, new, edit and delete actions. Load, New, Edit and Delete each first read the
' current user's UsrPrmiss row for the 'Tax Classifications' voucher and stop with a message only
' when the relevant column reads "Block". Connection strings are read from Form1.DTConText at each
' call, except for the delete statement, which uses MdiMainFrm.DTConText. The GST mode, the user
' name and the role are read from labels on MdiMainFrm, and New, Edit and Cess update open other
' MDI child forms.
Imports System.Data.SqlClient
Public Class TaxClassListFrm
    ''' <summary>
    ''' Each connection and command pair serves one query. Each handler sets the connection string
    ''' again and closes the connection if it is open before reopening it, so a pair can be reused
    ''' across clicks. con21 and cmd21 are shared by New and Edit.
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
    ''' Window dragging state: drag is True only between MouseDown and MouseUp on MoveLbl, and
    ''' mousex and mousey hold the cursor's offset from the form's top-left corner.
    ''' </summary>
    Private drag As Boolean
    Private mousex As Integer
    Private mousey As Integer
    Private Sub MoveLbl_MouseMove(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseMove
        If drag Then
            ' Keeps the grab offset fixed, so the form follows the cursor without jumping: with
            ' Left 100 and the cursor at X 130, mousex is 30, and moving the cursor to X 200 sets
            ' Left to 170.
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
    Private Sub TaxClassListFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' In "GST" mode columns 3 to 6 are shown and 1 and 2 are hidden; any other label text
        ' reverses this. Column 0 and column 7 are left as the designer set them.
        If MdiMainFrm.ComTaxTypeLabel1.Text = "GST" Then
            TaxHeadTblDataGridView.Columns.Item(1).Visible = False
            TaxHeadTblDataGridView.Columns.Item(2).Visible = False
            TaxHeadTblDataGridView.Columns.Item(3).Visible = True
            TaxHeadTblDataGridView.Columns.Item(4).Visible = True
            TaxHeadTblDataGridView.Columns.Item(5).Visible = True
            TaxHeadTblDataGridView.Columns.Item(6).Visible = True
        Else
            TaxHeadTblDataGridView.Columns.Item(1).Visible = True
            TaxHeadTblDataGridView.Columns.Item(2).Visible = True
            TaxHeadTblDataGridView.Columns.Item(3).Visible = False
            TaxHeadTblDataGridView.Columns.Item(4).Visible = False
            TaxHeadTblDataGridView.Columns.Item(5).Visible = False
            TaxHeadTblDataGridView.Columns.Item(6).Visible = False
        End If
        ' Presets the search mode so that typing in SearchText2 filters by class ID straight away.
        ItemSearchModeComboBox.Text = "Search By Tax Class"
        con20.ConnectionString = Form1.DTConText.Text
        If con20.State = ConnectionState.Open Then
            con20.Close()
        End If
        con20.Open()
        cmd20 = con20.CreateCommand
        cmd20.CommandType = CommandType.Text
        cmd20.CommandText = "SELECT PView FROM UsrPrmiss" &
                            " WHERE PerUserName = @PerUserName and PVoucher = 'Tax Classifications'"
        cmd20.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        cmd20.ExecuteNonQuery()
        ' If the user has no permission row, PView stays Nothing, which compares unequal to
        ' "Block", so the grids are still filled.
        Dim PView As String
        Dim dr20 As SqlDataReader
        dr20 = cmd20.ExecuteReader()
        If dr20.Read Then
            PView = dr20.Item(0).ToString
        End If
        con20.Close()
        If PView = "Block" Then
            MsgBox("User permission denied.")
        Else
            ' Both adapters are pointed at the current connection before filling. The whole item
            ' table is loaded here and is later narrowed by CellEnter.
            Me.ItemHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            Me.ItemHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.ItemHeadTbl)
            Me.TaxHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            Me.TaxHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.TaxHeadTbl)
        End If
    End Sub
    Private Sub TaxHeadTblBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles TaxHeadTblBindingNavigatorSaveItem.Click
        ' Validate commits the edit in the focused control, EndEdit pushes the pending row edit
        ' into the DataTable, and only then does UpdateAll write every changed table in the
        ' dataset.
        Me.Validate()
        Me.TaxHeadTblBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub

    Private Sub SearchText2_TextChanged(sender As Object, e As EventArgs) Handles SearchText2.TextChanged
        ' Doubling single quotes keeps the DataView filter expression valid: O'Neil becomes
        ' 'O''Neil' inside '%...%', which is a substring match. If the combo box text matches
        ' neither mode, the previous filter stays in place.
        If (ItemSearchModeComboBox.Text = "Search By Tax Class") Then
            TaxHeadTblBindingSource.Filter = "TaxSpecifcID Like '%" & SearchText2.Text.Replace("'", "''") & "%'"
        End If
        If (ItemSearchModeComboBox.Text = "Search By Description") Then
            TaxHeadTblBindingSource.Filter = "TCDiscription Like '%" & SearchText2.Text.Replace("'", "''") & "%'"

        End If
    End Sub

    Private Sub NewBtn_Click(sender As Object, e As EventArgs) Handles NewBtn.Click
        con21.ConnectionString = Form1.DTConText.Text
        If con21.State = ConnectionState.Open Then
            con21.Close()
        End If
        con21.Open()
        cmd21 = con21.CreateCommand
        cmd21.CommandType = CommandType.Text
        cmd21.CommandText = "SELECT PNew FROM UsrPrmiss" &
                            " WHERE PerUserName = @PerUserName and PVoucher = 'Tax Classifications'"
        cmd21.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        cmd21.ExecuteNonQuery()
        ' As on Load, a missing permission row leaves PNewc Nothing, which counts as allowed.
        Dim PNewc As String
        Dim dr21 As SqlDataReader
        dr21 = cmd21.ExecuteReader()
        If dr21.Read Then
            PNewc = dr21.Item(0).ToString
        End If
        con21.Close()
        If PNewc = "Block" Then
            MsgBox("User permission denied.")
        Else
            NewTaxClassFrm.MdiParent = MdiMainFrm
            NewTaxClassFrm.Show()
        End If
    End Sub

    Private Sub TaxClassListFrm_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' Stretches RectangleShape2 over the whole form each time the form is activated, so a size
        ' change is only picked up on the next activation.
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub EditBtn_Click(sender As Object, e As EventArgs) Handles EditBtn.Click
        con21.ConnectionString = Form1.DTConText.Text
        If con21.State = ConnectionState.Open Then
            con21.Close()
        End If
        con21.Open()
        cmd21 = con21.CreateCommand
        cmd21.CommandType = CommandType.Text
        cmd21.CommandText = "SELECT PEdit FROM UsrPrmiss" &
                            " WHERE PerUserName = @PerUserName and PVoucher = 'Tax Classifications'"
        cmd21.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        cmd21.ExecuteNonQuery()
        Dim PEditc As String
        Dim dr21 As SqlDataReader
        dr21 = cmd21.ExecuteReader()
        If dr21.Read Then
            PEditc = dr21.Item(0).ToString
        End If
        con21.Close()
        If PEditc = "Block" Then
            MsgBox("User permission denied.")
        ElseIf TaxHeadTblDataGridView.CurrentRow IsNot Nothing Then
            EditTaxclass.MdiParent = MdiMainFrm
            ' The edit form's tax mode is copied from the main form's label, so it matches the
            ' columns shown here.
            EditTaxclass.TaxModeCmb.Text = MdiMainFrm.ComTaxTypeLabel1.Text
            ' The cell indexes follow the designer's column order: 0 is TaxSpecifcID, 1 to 6 are
            ' the rate columns, and 7 is TCDiscription. Reordering the grid columns changes what
            ' the edit form receives. These lines run only when the grid has a current row.
            EditTaxclass.TaxClassID.Text = TaxHeadTblDataGridView.CurrentRow.Cells(0).Value
            EditTaxclass.oldtaxclass.Text = TaxHeadTblDataGridView.CurrentRow.Cells(0).Value
            EditTaxclass.descriptiontxt.Text = TaxHeadTblDataGridView.CurrentRow.Cells(7).Value
            EditTaxclass.PvatText.Text = TaxHeadTblDataGridView.CurrentRow.Cells(1).Value
            EditTaxclass.SvatText.Text = TaxHeadTblDataGridView.CurrentRow.Cells(2).Value
            EditTaxclass.CGSTper.Text = TaxHeadTblDataGridView.CurrentRow.Cells(3).Value
            EditTaxclass.SGSTper.Text = TaxHeadTblDataGridView.CurrentRow.Cells(4).Value
            EditTaxclass.IGSTper.Text = TaxHeadTblDataGridView.CurrentRow.Cells(5).Value
            EditTaxclass.CESSper.Text = TaxHeadTblDataGridView.CurrentRow.Cells(6).Value
            EditTaxclass.Show()
        End If
    End Sub

    Private Sub DeleteBtn_Click(sender As Object, e As EventArgs) Handles DeleteBtn.Click
        con23.ConnectionString = Form1.DTConText.Text
        If con23.State = ConnectionState.Open Then
            con23.Close()
        End If
        con23.Open()
        cmd23 = con23.CreateCommand
        cmd23.CommandType = CommandType.Text
        cmd23.CommandText = "SELECT PDelete FROM UsrPrmiss" &
                            " WHERE PerUserName = @PerUserName and PVoucher = 'Tax Classifications'"
        cmd23.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        cmd23.ExecuteNonQuery()
        Dim PDeletec As String
        Dim dr23 As SqlDataReader
        dr23 = cmd23.ExecuteReader()
        If dr23.Read Then
            PDeletec = dr23.Item(0).ToString
        End If
        con23.Close()
        If PDeletec = "Block" Then
            MsgBox("User permission denied.")
        ElseIf TaxHeadTblDataGridView.CurrentRow IsNot Nothing Then
            ' Only Yes continues. No and Cancel both leave the data unchanged.
            Select Case MsgBox("Do You Want To Delete This Tax Class ?", MsgBoxStyle.YesNoCancel, "Message")

                Case MsgBoxResult.Yes
                    con2.ConnectionString = Form1.DTConText.Text
                    If con2.State = ConnectionState.Open Then
                        con2.Close()
                    End If
                    con2.Open()
                    cmd2 = con2.CreateCommand
                    cmd2.CommandType = CommandType.Text
                    ' Only whether any row is returned matters: the first MTaxClass value read
                    ' shows that the class is used. Appending "" makes the parameter a String.
                    cmd2.CommandText = "Select MTaxClass FROM TransactionsTBL" & " WHERE MTaxClass = @TaxClass"
                    cmd2.Parameters.AddWithValue("@TaxClass", TaxHeadTblDataGridView.CurrentRow.Cells(0).Value & "")
                    cmd2.ExecuteNonQuery()
                    Dim MTaxClass As String
                    Dim dr2 As SqlDataReader
                    dr2 = cmd2.ExecuteReader()
                    If dr2.Read Then
                        MTaxClass = dr2.Item(0).ToString
                    End If
                    con2.Close()
                    ' If no transaction row was read, MTaxClass is Nothing, and in VB Nothing = ""
                    ' is True, so the item check runs. The item check below follows the same rule.
                    If MTaxClass = "" Then
                        con3.ConnectionString = Form1.DTConText.Text
                        If con3.State = ConnectionState.Open Then
                            con3.Close()
                        End If
                        con3.Open()
                        cmd3 = con3.CreateCommand
                        cmd3.CommandType = CommandType.Text
                        cmd3.CommandText = "Select ItemTAXClass FROM ItemHeadTbl" & " WHERE ItemTAXClass = @TaxClass"
                        cmd3.Parameters.AddWithValue("@TaxClass", TaxHeadTblDataGridView.CurrentRow.Cells(0).Value & "")
                        cmd3.ExecuteNonQuery()
                        Dim ItemTAXClass As String
                        Dim dr3 As SqlDataReader
                        dr3 = cmd3.ExecuteReader()
                        If dr3.Read Then
                            ItemTAXClass = dr3.Item(0).ToString
                        End If
                        con3.Close()
                        If ItemTAXClass = "" Then
                            ' The delete runs only after both lookups found no row referring to
                            ' this class ID.
                            con6.ConnectionString = MdiMainFrm.DTConText.Text & ";Persist Security Info=True"
                            If con6.State = ConnectionState.Open Then
                                con6.Close()
                            End If
                            con6.Open()
                            cmd6 = con6.CreateCommand
                            cmd6.CommandType = CommandType.Text
                            cmd6.CommandText = "delete FROM TaxHeadTbl where" & _
                                        " TaxSpecifcID = @TaxClass"
                            cmd6.Parameters.AddWithValue("@TaxClass", TaxHeadTblDataGridView.CurrentRow.Cells(0).Value & "")
                            cmd6.ExecuteNonQuery()
                            con6.Close()

                            ' Refilling from the database drops the deleted class from the grid.
                            ' The dataset row is not removed directly, so the later UpdateAll has
                            ' no pending delete to send.
                            TaxHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                            Me.TaxHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.TaxHeadTbl)
                        Else
                            MsgBox("Cant Delete, This TaxClass connected with items.")
                        End If
                    Else
                        MsgBox("Cant Delete, This TaxClass connected with Transactions.")
                    End If
                Case MsgBoxResult.Cancel

                Case MsgBoxResult.No

            End Select
        End If
    End Sub

    Private Sub FillByItemTAXClassToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByItemTAXClassToolStripButton.Click
        ' Loads the items for the class typed in the tool strip box. Any exception is shown in a
        ' message box instead of being raised.
        Try
            Me.ItemHeadTblTableAdapter.FillByItemTAXClass(Me.DordaFenDBDataSet.ItemHeadTbl, ItemTAXClassToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub TaxHeadTblDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles TaxHeadTblDataGridView.CellContentClick
    End Sub

    Private Sub TaxHeadTblDataGridView_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles TaxHeadTblDataGridView.CellEnter
        ' Any error, such as CurrentRow being Nothing while the grid binds, jumps to L0 and ends
        ' the handler without a message.
        On Error GoTo L0
        Me.ItemHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        ' Reloads the item grid with the items whose tax class equals column 0 of the entered row,
        ' so the item list follows the selection.
        Me.ItemHeadTblTableAdapter.FillByItemTAXClass(Me.DordaFenDBDataSet.ItemHeadTbl, TaxHeadTblDataGridView.CurrentRow.Cells(0).Value)
L0:
    End Sub

    Private Sub cessupdbtn_Click(sender As Object, e As EventArgs) Handles cessupdbtn.Click
        ' Only the exact role text "User" is refused, and any other role value opens CessUpdate.
        If MdiMainFrm.UserRollLbl.Text = "User" Then
            MsgBox("Only Admin Can Access User Accounts.")
        Else
            CessUpdate.MdiParent = MdiMainFrm
            CessUpdate.Show()
        End If

    End Sub

End Class
