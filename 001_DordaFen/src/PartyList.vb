''' <summary>
''' Lets the user pick a party from a searchable grid bound to PartyData and passes the chosen row
''' to another form. On load it points the table adapter at the connection string held in Form1's
''' text box, fills the grid, and shows the note, date and two buttons only when SubNoteLBL reads
''' "Delivery" or "Take Away". Typing in SearchText2 filters the grid by contact number or name, and
''' an empty result closes the form and opens NewPartyList with the typed text. OK or Enter either
''' adds an order row to KOTfrm, when that form is visible, or copies the party into
''' MainTransaction2's fields.
''' </summary>
Public Class PartyList
    Private Sub PartyDataBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles PartyDataBindingNavigatorSaveItem.Click
        ' Validate commits the focused control's pending edit, EndEdit pushes the current row into
        ' the DataTable, and only then does UpdateAll have the changes to write.
        Me.Validate()
        Me.PartyDataBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub
    ''' <summary>
    ''' mousex and mousey hold the cursor's offset from the form's top-left, taken at MouseDown, so
    ''' dragging keeps the same grab point: with Left 100 and cursor X 130 the offset is 30, and a
    ''' cursor at X 200 puts Left at 170.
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
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub

    Private Sub MoveLbl_MouseUp(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseUp
        drag = False
        Me.Refresh()
    End Sub
    Private Sub PartyList_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The connection string must be set before Fill, which opens the connection with it.
        PartyDataTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.PartyDataTableAdapter.Fill(Me.DordaFenDBDataSet.PartyData)
        ' The search handler compares against these exact strings, so this text decides which
        ' column the first keystroke filters.
        ItemSearchModeComboBox.Text = "Search By Mob"
        SearchText2.Focus()
        If SubNoteLBL.Text = "Delivery" Or SubNoteLBL.Text = "Take Away" Then
            notesTxt.Visible = True
            Button3.Visible = True
            DelvDatePic.Visible = True
            Button2.Visible = True
        Else
            notesTxt.Visible = False
            Button3.Visible = False
            DelvDatePic.Visible = False
            Button2.Visible = False
        End If


    End Sub

    ''' <summary>
    ''' Escapes text for a RowFilter LIKE pattern: brackets make the wildcard characters match
    ''' literally, and the quote is doubled because the value sits inside single quotes, so "50%"
    ''' becomes "50[%]" and "O'Neil" becomes "O''Neil".
    ''' </summary>
    Private Function EscapeLikeValue(value As String) As String
        Dim sb As New System.Text.StringBuilder()
        For Each c As Char In value
            Select Case c
                Case "["c, "]"c, "*"c, "%"c
                    sb.Append("[").Append(c).Append("]")
                Case "'"c
                    sb.Append("''")
                Case Else
                    sb.Append(c)
            End Select
        Next
        Return sb.ToString()
    End Function

    Private Sub SearchText2_TextChanged(sender As Object, e As EventArgs) Handles SearchText2.TextChanged
        If ItemSearchModeComboBox.Text = "Search By Name" Then
            ' The % on both sides makes this a contains match; if the mode text is neither option,
            ' the filter stays as it was.
            PartyDataBindingSource.Filter = "PartyName Like '%" + EscapeLikeValue(SearchText2.Text) + "%'"
        End If

        If ItemSearchModeComboBox.Text = "Search By Mob" Then
            PartyDataBindingSource.Filter = "PartyContactNo Like '%" + EscapeLikeValue(SearchText2.Text) + "%'"
        End If

        ' When the filter leaves no rows, the typed text goes to NewPartyList's MobNoTxt whatever
        ' the search mode, this form closes, and NewPartyList opens modally.
        If PartyDataDataGridView.RowCount = "0" Then
            NewPartyList.MobNoTxt.Text = SearchText2.Text

            Me.Close()
            NewPartyList.ShowDialog()
        End If
    End Sub

    Private Sub NewBtn_Click(sender As Object, e As EventArgs) Handles NewBtn.Click
        Me.Close()
        NewPartyList.notesTxt.Text = ""
        NewPartyList.DelvDatePic.Value = DateTime.Now
        NewPartyList.ShowDialog()
    End Sub

    Private Sub OkBtn_Click(sender As Object, e As EventArgs) Handles OkBtn.Click
        If PartyDataDataGridView.CurrentRow Is Nothing Then Exit Sub
        ' Not applies to the whole comparison, so this branch runs when KOTfrm is visible; if
        ' SubNoteLBL is neither order type, nothing happens.
        If Not KOTfrm.Visible = False Then
            If SubNoteLBL.Text = "Delivery" Then
                ' The new order row is made the grid's current row, so every CurrentRow write below
                ' lands on that new row.
                SelectNewRow(KOTfrm.OrderMgmtDataGridView, KOTfrm.OrderMgmtBindingSource.AddNew())
                ' Party cells map to order cells as 1 to 0, 0 to 6, 2 to 7 and 3 to 8, matching
                ' the mobile, name, tax number and address order used for MainTransaction2 below.
                KOTfrm.OrderMgmtDataGridView.CurrentRow.Cells(0).Value = PartyDataDataGridView.CurrentRow.Cells(1).Value
                KOTfrm.OrderMgmtDataGridView.CurrentRow.Cells(3).Value = "Serving"
                KOTfrm.OrderMgmtDataGridView.CurrentRow.Cells(4).Value = "Delivery"
                KOTfrm.OrderMgmtDataGridView.CurrentRow.Cells(9).Value = MdiMainFrm.branchlbl.Text
                KOTfrm.OrderMgmtDataGridView.CurrentRow.Cells(6).Value = PartyDataDataGridView.CurrentRow.Cells(0).Value
                KOTfrm.OrderMgmtDataGridView.CurrentRow.Cells(7).Value = PartyDataDataGridView.CurrentRow.Cells(2).Value
                KOTfrm.OrderMgmtDataGridView.CurrentRow.Cells(8).Value = PartyDataDataGridView.CurrentRow.Cells(3).Value
                KOTfrm.OrderMgmtDataGridView.CurrentRow.Cells(10).Value = DelvDatePic.Value
                KOTfrm.OrderMgmtDataGridView.CurrentRow.Cells(11).Value = notesTxt.Text
                ' Only OrderMgmtTableAdapter saves here, so just the order table's changes are
                ' written.
                KOTfrm.Validate()
                KOTfrm.OrderMgmtBindingSource.EndEdit()
                KOTfrm.OrderMgmtTableAdapter.Update(KOTfrm.DordaFenDBDataSet)
                Me.Close()
            End If

            ' Same as the Delivery branch except the order type text and the focus moved to
            ' MainTransaction2.ReferMain afterwards.
            If SubNoteLBL.Text = "Take Away" Then
                SelectNewRow(KOTfrm.OrderMgmtDataGridView, KOTfrm.OrderMgmtBindingSource.AddNew())
                KOTfrm.OrderMgmtDataGridView.CurrentRow.Cells(0).Value = PartyDataDataGridView.CurrentRow.Cells(1).Value
                KOTfrm.OrderMgmtDataGridView.CurrentRow.Cells(3).Value = "Serving"
                KOTfrm.OrderMgmtDataGridView.CurrentRow.Cells(4).Value = "Take Away"
                KOTfrm.OrderMgmtDataGridView.CurrentRow.Cells(9).Value = MdiMainFrm.branchlbl.Text
                KOTfrm.OrderMgmtDataGridView.CurrentRow.Cells(6).Value = PartyDataDataGridView.CurrentRow.Cells(0).Value
                KOTfrm.OrderMgmtDataGridView.CurrentRow.Cells(7).Value = PartyDataDataGridView.CurrentRow.Cells(2).Value
                KOTfrm.OrderMgmtDataGridView.CurrentRow.Cells(8).Value = PartyDataDataGridView.CurrentRow.Cells(3).Value
                KOTfrm.OrderMgmtDataGridView.CurrentRow.Cells(10).Value = DelvDatePic.Value
                KOTfrm.OrderMgmtDataGridView.CurrentRow.Cells(11).Value = notesTxt.Text
                KOTfrm.Validate()
                KOTfrm.OrderMgmtBindingSource.EndEdit()
                KOTfrm.OrderMgmtTableAdapter.Update(KOTfrm.DordaFenDBDataSet)
                Me.Close()
                MainTransaction2.ReferMain.Focus()
            End If
        End If




        ' Reached after the KOT branches too, but KOTfrm is still visible then, so this block only
        ' runs when KOTfrm was hidden from the start.
        If KOTfrm.Visible = False Then
            MainTransaction2.PartyMOB.Text = PartyDataDataGridView.CurrentRow.Cells(0).Value
            MainTransaction2.PartyMain.Text = PartyDataDataGridView.CurrentRow.Cells(1).Value
            MainTransaction2.TaxNoTXT.Text = PartyDataDataGridView.CurrentRow.Cells(2).Value
            MainTransaction2.PartyAddressTxt.Text = PartyDataDataGridView.CurrentRow.Cells(3).Value
            MainTransaction2.FocusTimer.Enabled = True
            Me.Close()
            MainTransaction2.ReferMain.Focus()
        End If

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub PartyList_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' Resizing the shape to the form on each activation keeps it covering the whole window.
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0

    End Sub

    Private Sub PartyList_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' Up and Down send focus to the grid so the arrows move through its rows.
        If e.KeyCode = Keys.Down Then
            PartyDataDataGridView.Focus()
        End If
        If e.KeyCode = Keys.Up Then
            PartyDataDataGridView.Focus()
        End If
        If e.KeyCode = Keys.Enter Then
            ' Enter acts as OK, but an empty grid gives a message instead.
            If PartyDataDataGridView.RowCount = "0" Then
                MsgBox("There is no items")
                Exit Sub
            End If
            OkBtn_Click(sender, e)
        End If
    End Sub


    Private Sub DeleteBtn_Click(sender As Object, e As EventArgs) Handles DeleteBtn.Click
        ' Only Yes deletes and only when a row is current; No and Cancel leave the data untouched.
        Dim result As Integer = MsgBox("Do You Want To Delete This Party ?", MsgBoxStyle.YesNoCancel + MsgBoxStyle.DefaultButton1, "Message")
        If result = MsgBoxResult.Yes AndAlso Me.PartyDataBindingSource.Current IsNot Nothing Then

            Me.PartyDataBindingSource.RemoveCurrent()
            Me.Validate()
            Me.PartyDataBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)
            ' After saving, the table is reloaded so the grid shows what the database now holds.
            PartyDataTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            Me.PartyDataTableAdapter.Fill(Me.DordaFenDBDataSet.PartyData)

        ElseIf result = MsgBoxResult.Cancel Then

        ElseIf result = MsgBoxResult.No Then

        End If
    End Sub

    Private Sub TDatails_Click(sender As Object, e As EventArgs) Handles TDatails.Click
        ' Opens the ledger form as an MDI child, then checks MobChk and puts the party's cell 0
        ' into LedgerName before enabling its Timer1.
        LedgerVCTrackingFrm.MdiParent = MdiMainFrm
        LedgerVCTrackingFrm.Show()


        LedgerVCTrackingFrm.MobChk.Checked = True
        LedgerVCTrackingFrm.LedgerName.Text = PartyDataDataGridView.CurrentRow.Cells(0).Value

        LedgerVCTrackingFrm.Timer1.Enabled = True
    End Sub
End Class
