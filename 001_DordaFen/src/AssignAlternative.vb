' Lets the user link alternative items to one master item, whose code is in itemcode, and save
' those links to the AlternativeItems table. On load, both table adapters take their connection
' string from Form1.DTConText. ItemHeadTbl is filled with "Continue" items, and the alternatives
' list is filtered to the master code. Typing in SearchText2 filters and shows the item grid.
' Pressing Enter then adds a row that pairs the master code with the selected item. Saving and
' deleting write only AlternativeItems through its adapter, while the navigator save button writes
' the whole dataset.
Imports System.Data.OleDb
Public Class AssignAlternative
    ''' <summary>
    ''' Drag state shared by the three MoveLbl handlers: mousex and mousey hold the cursor's offset
    ''' from the form's top-left corner, captured on mouse down.
    ''' </summary>
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer

    Private Sub MoveLbl_MouseMove(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseMove
        If drag = True Then
            ' Keeps the grab offset fixed. With Left at 300 and the cursor at 500 on mouse down,
            ' mousex is 200, so a cursor at 550 puts Left at 350.
            Top = Cursor.Position.Y - mousey
            Left = Cursor.Position.X - mousex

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


    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub


    Private Sub ItemHeadTblBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles ItemHeadTblBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.ItemHeadTblBindingSource.EndEdit()
        ' Writes every changed table in the dataset, not just ItemHeadTbl.
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub

    Private Sub AssignAlternative_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The connection string must be set before each Fill, or the adapter uses its designer
        ' default.
        Me.ItemHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.ItemHeadTblTableAdapter.FillByItemContinuation(Me.DordaFenDBDataSet.ItemHeadTbl, "Continue")

        Me.AlternativeItemsTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.AlternativeItemsTableAdapter.Fill(Me.DordaFenDBDataSet.AlternativeItems)

        ItemSearchModeComboBox.Text = "Item Name Search"
        ItemSearchModeComboBox.Focus()

        ' The filter is built from itemcode as it reads at load time, so itemcode must be set
        ' before the form loads. Later changes to itemcode do not refilter the list.
        AlternativeItemsBindingSource.Filter = "AlMasterItemCode = '" & itemcode.Text & "'"

        ' Column 0 holds the master item code, which the Enter handler fills in automatically.
        AlternativeItemsDataGridView.Columns(0).Visible = False
    End Sub

    Private Sub FillByItemContinuationToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByItemContinuationToolStripButton.Click
        Try
            Me.ItemHeadTblTableAdapter.FillByItemContinuation(Me.DordaFenDBDataSet.ItemHeadTbl, Me.ItemContinuationToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub SearchText2_TextChanged(sender As Object, e As EventArgs) Handles SearchText2.TextChanged
        If SearchText2.Text <> "" Then

            ItemHeadTblDataGridView.Visible = True
            ' If setting a filter raises an error, control jumps to L0 and the earlier filter
            ' stays in place. A search text containing a single quote, for example, ends the
            ' filter's string literal early.
            On Error GoTo L0
            If ItemSearchModeComboBox.Text = "Item Name Search" Then
                ItemHeadTblBindingSource.Filter = "ItemName Like '%" & SearchText2.Text & "%'"
            End If


            If ItemSearchModeComboBox.Text = "Item Code Search" Then
                ItemHeadTblBindingSource.Filter = "ItemCode Like '%" & SearchText2.Text & "%'"
            End If


            If ItemSearchModeComboBox.Text = "Barcode Scan" Then
                ' Barcode mode alone uses exact equality, since a scan yields the full code. The
                ' other modes match any substring.
                ItemHeadTblBindingSource.Filter = "ItemBarcode = '" & SearchText2.Text & "'"
            End If

            If ItemSearchModeComboBox.Text = "Def Language Search" Then
                ItemHeadTblBindingSource.Filter = "ItemNameOthLang Like '%" & SearchText2.Text & "%'"
            End If

            If ItemSearchModeComboBox.Text = "Description Search" Then
                ItemHeadTblBindingSource.Filter = "ItemDescription Like '%" & SearchText2.Text & "%'"
            End If

            If ItemSearchModeComboBox.Text = "Tax Class / HSN Search" Then
                ItemHeadTblBindingSource.Filter = "ItemTAXClass Like '%" & SearchText2.Text & "%'"
            End If
L0:
        Else
            ' Clearing the search box hides the result grid, which the KeyDown handler relies on
            ' to ignore arrows and Enter.
            ItemHeadTblDataGridView.Visible = False
        End If
    End Sub

    Private Sub AssignAlternative_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown

        If ItemHeadTblDataGridView.Visible = True Then
            If e.KeyCode = Keys.Down Then ItemHeadTblDataGridView.Focus()
            If e.KeyCode = Keys.Up Then ItemHeadTblDataGridView.Focus()

        End If

        If ItemHeadTblDataGridView.Visible = True And e.KeyCode = Keys.Enter Then
            If ItemHeadTblDataGridView.RowCount = "0" Then
                MsgForm.MsgLabel.Text = "Please select an item."
                MsgForm.Show()
                MsgForm.TopMost = True

            Else

                ' AddNew makes the new row current, so the CurrentRow writes below fill it. Cell 0
                ' gets the master code, and cells 1 and 2 get the first two columns of the
                ' selected item row.
                AlternativeItemsBindingSource.AddNew()
                AlternativeItemsDataGridView.CurrentRow.Cells(0).Value = itemcode.Text
                AlternativeItemsDataGridView.CurrentRow.Cells(1).Value = ItemHeadTblDataGridView.CurrentRow.Cells(0).Value
                AlternativeItemsDataGridView.CurrentRow.Cells(2).Value = ItemHeadTblDataGridView.CurrentRow.Cells(1).Value
                SearchText2.Text = ""
                ItemHeadTblDataGridView.Visible = False
                SearchText2.Focus()
            End If
        End If

    End Sub

    Private Sub AssignAlternative_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' Stretches the rectangle shape to cover the whole form each time the form becomes active.
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub

    Private Sub SaveAndClose_Click(sender As Object, e As EventArgs) Handles SaveAndClose.Click
        Me.Validate()
        Me.AlternativeItemsBindingSource.EndEdit()
        ' Saves only the AlternativeItems table. Despite the button's name, the form stays open.
        Me.AlternativeItemsTableAdapter.Update(Me.DordaFenDBDataSet)
        MsgForm.MsgLabel.Text = "Saved"
        MsgForm.Show()
        MsgForm.TopMost = True
        ' Brings this form back to focus after the message form is shown.
        Me.Activate()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' The guard stops RemoveCurrent from running on an empty list.
        If AlternativeItemsBindingSource.Count = 0 Then Exit Sub
        AlternativeItemsBindingSource.RemoveCurrent()
        Me.Validate()
        Me.AlternativeItemsBindingSource.EndEdit()
        ' The deletion is written to the database at once rather than waiting for a save.
        Me.AlternativeItemsTableAdapter.Update(Me.DordaFenDBDataSet)
    End Sub
End Class
