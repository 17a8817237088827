Imports System.Data.SqlClient

Public Class GroupItemsFrm
    ''' <summary>
    ''' Connection and command reused by the load handler for the permission lookup; the connection
    ''' is opened and closed within that handler.
    ''' </summary>
    Dim con21 As New SqlConnection
    Dim cmd21 As New SqlCommand
    ''' <summary>
    ''' True only between a mouse-down and mouse-up on MoveLbl; while it is true, mouse moves
    ''' reposition the form.
    ''' </summary>
    Dim drag As Boolean
    ''' <summary>
    ''' Cursor offset from the form's left edge, captured on mouse-down so the form keeps the same
    ''' grip point while it is dragged.
    ''' </summary>
    Dim mousex As Integer
    Dim mousey As Integer

    ''' <summary>
    ''' Places the form so the cursor stays at the captured offset. Example: cursor X 500 and Left
    ''' 420 give mousex 80; moving the cursor to 600 sets Left to 520.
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

    ''' <summary>
    ''' Ends the drag and repaints so nothing is left over from the moves.
    ''' </summary>
    Private Sub MoveLbl_MouseUp(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseUp
        drag = False
        Me.Refresh()
    End Sub
    ''' <summary>
    ''' Commits pending edits on the head binding, then saves every table the manager tracks in one
    ''' UpdateAll call.
    ''' </summary>
    Private Sub ItemHeadTblBindingNavigatorSaveItem_Click(sender As System.Object, e As System.EventArgs) Handles ItemHeadTblBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.ItemHeadTblBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub

    ''' <summary>
    ''' Both adapters must use the main form's connection text before Fill, or they load from their
    ''' designer connection.
    ''' </summary>
    Private Sub GroupItemsFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.ItemGroupTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.ItemHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text

        Me.ItemGroupTblTableAdapter.Fill(Me.DordaFenDBDataSet.ItemGroupTbl)
        Me.ItemHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.ItemHeadTbl)

        ' The head list shows only group items; SearchText2_TextChanged rebuilds this same
        ' condition when it narrows the list.
        Me.ItemHeadTblBindingSource.Filter = "ItemMode = 'GROUP ITEMS'"
        ItemSearchModeComboBox.Text = "Item Name Search"
        ComboBox1.Text = "Item Name Search"

        con21.ConnectionString = Form1.DTConText.Text
        ' Closing first lets Open succeed if the form is loaded again while the shared connection
        ' is still open.
        If con21.State = ConnectionState.Open Then
            con21.Close()
        End If
        con21.Open()
        cmd21 = con21.CreateCommand
        cmd21.CommandType = CommandType.Text
        ' Reads this user's view setting for item grouping. If there is no row, newpermission
        ' keeps its prior text and PermissionTimer_Tick lets the form stay open.
        cmd21.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'Item Grouping'"
        cmd21.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        cmd21.ExecuteNonQuery()
        Dim reader As SqlDataReader
        reader = cmd21.ExecuteReader
        If reader.Read() Then
            newpermission.Text = reader.Item(0).ToString()
        End If
        con21.Close()
    End Sub

    ''' <summary>
    ''' Filters the lookup grid of items to add by the column the ComboBox1 mode selects. Single
    ''' quotes are doubled so a name like O'Brien stays a valid filter string. Barcode mode matches
    ''' exactly, while the others match any substring.
    ''' </summary>
    Private Sub Search2S_TextChanged(sender As Object, e As EventArgs) Handles Search2S.TextChanged
        If Search2S.Text <> "" Then
            If ComboBox1.Text = "Item Name Search" Then
                ItemHeadTblBindingSource1.Filter = "ItemName Like '%" & Search2S.Text.Replace("'", "''") & "%'"
            End If
            If ComboBox1.Text = "Item Code Search" Then
                ItemHeadTblBindingSource1.Filter = "ItemCode Like '%" & Search2S.Text.Replace("'", "''") & "%'"
            End If
            If ComboBox1.Text = "Barcode Scan" Then
                ItemHeadTblBindingSource1.Filter = "ItemBarcode = '" & Search2S.Text.Replace("'", "''") & "'"
            End If
            If ComboBox1.Text = "Def Language Search" Then
                ItemHeadTblBindingSource1.Filter = "ItemNameOthLang Like '%" & Search2S.Text.Replace("'", "''") & "%'"

            End If
            If ComboBox1.Text = "Description Search" Then
                ItemHeadTblBindingSource1.Filter = "ItemDescription Like '%" & Search2S.Text.Replace("'", "''") & "%'"

            End If
        End If
        ' The lookup grid shows whenever a search mode is set, so Enter and the arrow keys in the
        ' KeyDown handler act on it.
        If ComboBox1.Text = "" Then
            DataGridView1.Visible = False
        Else
            DataGridView1.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Copies the lookup grid's current item into a new component row under the current group item,
    ''' then recomputes the group's total cost.
    ''' </summary>
    Private Sub AddBtn_Click(sender As Object, e As EventArgs) Handles AddBtn.Click
        ' Items whose lookup cell 5 reads "Unit Conversion" are refused before any row is added.
        If DataGridView1.CurrentRow.Cells(5).Value = "Unit Conversion" Then

            MsgForm.MsgLabel.Text = "Cannot support unit converted items on sub items"
            MsgForm.Show()
            MsgForm.TopMost = True
            Exit Sub
        End If
        Dim gettotal As String

        If DataGridView1.Visible = True Then
            ' AddNew creates the row and SelectNewRow moves to it, so every later CurrentRow write
            ' fills that new row.
            SelectNewRow(ItemGroupTblDataGridView, ItemGroupTblBindingSource.AddNew())
            ItemGroupTblDataGridView.CurrentRow.Cells(0).Value = DataGridView1.CurrentRow.Cells(0).Value
            ItemGroupTblDataGridView.CurrentRow.Cells(1).Value = DataGridView1.CurrentRow.Cells(2).Value
            ' Quantity starts at 1, so the line cost in cell 6 starts equal to the unit cost in
            ' cell 4, both copied from lookup cell 10.
            ItemGroupTblDataGridView.CurrentRow.Cells(2).Value = 1
            ItemGroupTblDataGridView.CurrentRow.Cells(3).Value = DataGridView1.CurrentRow.Cells(5).Value
            ItemGroupTblDataGridView.CurrentRow.Cells(4).Value = DataGridView1.CurrentRow.Cells(10).Value
            ItemGroupTblDataGridView.CurrentRow.Cells(6).Value = DataGridView1.CurrentRow.Cells(10).Value
            ' Cell 5 links the component to the group item's code in head cell 1; the CellEnter
            ' filter on BPMainItemCode selects rows by this value.
            ItemGroupTblDataGridView.CurrentRow.Cells(5).Value = ItemHeadTblDataGridView.CurrentRow.Cells(1).Value
            Search2S.Text = ""
            DataGridView1.Visible = False
            ItemGroupTblDataGridView.Focus()
            ' Putting the cursor on the quantity cell lets the user type over the default of 1
            ' right away.
            ItemGroupTblDataGridView.CurrentCell = ItemGroupTblDataGridView.CurrentRow.Cells(2)
            ' Sums line costs over the visible component rows and writes the result into head cell
            ' 3. RemoveBtn_Click, CellEndEdit and the head CellEnter repeat the same loop.
            gettotal = 0
            For i As Integer = 0 To ItemGroupTblDataGridView.RowCount - 1
                gettotal += ItemGroupTblDataGridView.Rows(i).Cells(6).Value
            Next
            totalcosttxt.Text = gettotal
            ItemHeadTblDataGridView.CurrentRow.Cells(3).Value = totalcosttxt.Text
        End If

    End Sub

    Private Sub ItemGroupTblDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs)

    End Sub

    ''' <summary>
    ''' Records which column is being edited; CellEndEdit reads CellNoTxt to run its recalculation
    ''' only for the quantity column.
    ''' </summary>
    Private Sub ItemGroupTblDataGridView_CellEnter(sender As Object, e As DataGridViewCellEventArgs)

        CellNoTxt.Text = ItemGroupTblDataGridView.CurrentCell.ColumnIndex
    End Sub

    ''' <summary>
    ''' Enter in the component grid, with the lookup hidden, becomes Tab to move to the next cell.
    ''' </summary>
    Private Sub GroupItemsFrm_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        If DataGridView1.Visible = False And e.KeyCode = Keys.Enter And ItemGroupTblDataGridView.Focused Then
            SendKeys.Send("{TAB}")
            e.Handled = True
        End If
        ' While the lookup is visible, Up and Down move focus into it, and Enter adds its current
        ' row through AddBtn_Click.
        If DataGridView1.Visible = True Then
            If e.KeyCode = Keys.Down Then
                DataGridView1.Focus()
            End If
            If e.KeyCode = Keys.Up Then
                DataGridView1.Focus()
            End If
        End If
        If DataGridView1.Visible = True And e.KeyCode = Keys.Enter Then
            AddBtn_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' After the quantity cell (column 2) is edited, the line cost becomes quantity times unit
    ''' cost, for example 3 × 2.5 = 7.5, and the group total is recomputed.
    ''' </summary>
    Private Sub ItemGroupTblDataGridView_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs)
        Dim gettotal As String
        If CellNoTxt.Text = "2" Then
            ' Val turns an empty or non-numeric cell into 0, so that line then costs 0.
            ItemGroupTblDataGridView.CurrentRow.Cells(6).Value = Val(ItemGroupTblDataGridView.CurrentRow.Cells(2).Value) * Val(ItemGroupTblDataGridView.CurrentRow.Cells(4).Value)
            gettotal = 0
            For i As Integer = 0 To ItemGroupTblDataGridView.RowCount - 1
                gettotal += ItemGroupTblDataGridView.Rows(i).Cells(6).Value
            Next
            totalcosttxt.Text = gettotal
            ItemHeadTblDataGridView.CurrentRow.Cells(3).Value = totalcosttxt.Text
            ' Returns focus to the search box so the next component can be looked up.
            Search2S.Focus()

        End If
    End Sub

    Private Sub CellNoTxt_Click(sender As Object, e As EventArgs) Handles CellNoTxt.Click

    End Sub
    ''' <summary>
    ''' Saves head rows first, then component rows, each through its own adapter after its pending
    ''' edit is committed.
    ''' </summary>
    Private Sub SaveBBtn_Click(sender As Object, e As EventArgs) Handles SaveBBtn.Click
        Me.Validate()
        Me.ItemHeadTblBindingSource.EndEdit()
        Me.ItemHeadTblTableAdapter.Update(Me.DordaFenDBDataSet)

        Me.Validate()
        Me.ItemGroupTblBindingSource.EndEdit()
        Me.ItemGroupTblTableAdapter.Update(Me.DordaFenDBDataSet)

        MsgForm.MsgLabel.Text = "Saved"
        MsgForm.Show()
        MsgForm.TopMost = True
    End Sub

    ''' <summary>
    ''' Drops the selected component row and recomputes the total from the rows that remain.
    ''' </summary>
    Private Sub RemoveBtn_Click(sender As Object, e As EventArgs) Handles RemoveBtn.Click
        Dim gettotal As String
        ItemGroupTblBindingSource.RemoveCurrent()
        gettotal = 0
        For i As Integer = 0 To ItemGroupTblDataGridView.RowCount - 1
            gettotal += ItemGroupTblDataGridView.Rows(i).Cells(6).Value
        Next
        totalcosttxt.Text = gettotal
        ItemHeadTblDataGridView.CurrentRow.Cells(3).Value = totalcosttxt.Text

    End Sub

    Private Sub ItemHeadTblDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles ItemHeadTblDataGridView.CellContentClick

    End Sub

    ''' <summary>
    ''' Entering a head row limits the component grid to that item's rows and refreshes its total
    ''' cost in head cell 3.
    ''' </summary>
    Private Sub ItemHeadTblDataGridView_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles ItemHeadTblDataGridView.CellEnter
        Dim gettotal As String
        ' The code is joined in without doubling quotes, so a code that contains a single quote
        ' gives a malformed filter string.
        ItemGroupTblBindingSource.Filter = "BPMainItemCode = '" & ItemHeadTblDataGridView.CurrentRow.Cells(1).Value & "'"
        gettotal = 0
        For i As Integer = 0 To ItemGroupTblDataGridView.RowCount - 1
            gettotal += ItemGroupTblDataGridView.Rows(i).Cells(6).Value
        Next
        totalcosttxt.Text = gettotal
        ItemHeadTblDataGridView.CurrentRow.Cells(3).Value = totalcosttxt.Text
    End Sub

    ''' <summary>
    ''' Empty text restores the plain group-items filter. Otherwise the filter keeps the ItemMode
    ''' condition and adds a match on the column chosen in ItemSearchModeComboBox.
    ''' </summary>
    Private Sub SearchText2_TextChanged(sender As Object, e As EventArgs) Handles SearchText2.TextChanged
        If SearchText2.Text = "" Then
            Me.ItemHeadTblBindingSource.Filter = "ItemMode = 'GROUP ITEMS'"
        End If
        If SearchText2.Text <> "" Then
            If ItemSearchModeComboBox.Text = "Item Name Search" Then
                Me.ItemHeadTblBindingSource.Filter = "ItemMode = 'GROUP ITEMS'and ItemName Like '%" & SearchText2.Text.Replace("'", "''") & "%'"
            End If
            If ItemSearchModeComboBox.Text = "Item Code Search" Then
                Me.ItemHeadTblBindingSource.Filter = "ItemMode = 'GROUP ITEMS'and ItemCode Like '%" & SearchText2.Text.Replace("'", "''") & "%'"
            End If
            If ItemSearchModeComboBox.Text = "Barcode Scan" Then
                Me.ItemHeadTblBindingSource.Filter = "ItemMode = 'GROUP ITEMS'and ItemBarcode = '" & SearchText2.Text.Replace("'", "''") & "'"
            End If
            If ItemSearchModeComboBox.Text = "Def Language Search" Then
                Me.ItemHeadTblBindingSource.Filter = "ItemMode = 'GROUP ITEMS'and ItemNameOthLang Like '%" & SearchText2.Text.Replace("'", "''") & "%'"
            End If
            If ItemSearchModeComboBox.Text = "Description Search" Then
                Me.ItemHeadTblBindingSource.Filter = "ItemMode = 'GROUP ITEMS'and ItemDescription Like '%" & SearchText2.Text.Replace("'", "''") & "%'"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Stretches the border shape over the whole form each time the form is activated.
    ''' </summary>
    Private Sub GroupItemsFrm_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' On its first tick this checks the package and the permission loaded in GroupItemsFrm_Load.
    ''' It shows a message and closes the form for the POS package or a Block permission.
    ''' </summary>
    Private Sub PermissionTimer_Tick(sender As Object, e As EventArgs) Handles PermissionTimer.Tick

        If MdiMainFrm.PackageLBL.Text = "POS" Then
            PermissionTimer.Enabled = False

            MsgForm.MsgLabel.Text = "For accessing this feature, Required to upgrade your package."
            MsgForm.Show()
            MsgForm.TopMost = True
            Me.Close()

        ElseIf newpermission.Text = "Block" Then
            PermissionTimer.Enabled = False

            MsgForm.MsgLabel.Text = "User permission denied."
            MsgForm.Show()
            MsgForm.TopMost = True
            Me.Close()

        End If
        ' Turns the timer off when neither check fired, so the checks run once per opening.
        If PermissionTimer.Enabled = True Then
            PermissionTimer.Enabled = False
        End If


    End Sub
End Class
