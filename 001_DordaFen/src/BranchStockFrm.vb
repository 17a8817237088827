Public Class BranchStockFrm
    ''' <summary>
    ''' Set on MouseDown and cleared on MouseUp, so MouseMove only moves the form while the label is
    ''' held down.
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

    ''' <summary>
    ''' Stores the cursor's offset from the form's top-left corner so the same grab point stays
    ''' under the cursor; e.g. cursor X 500 with Left 400 gives mousex 100, and a later cursor X 650
    ''' sets Left to 550.
    ''' </summary>
    Private Sub MoveLbl_MouseDown(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseDown
        drag = True
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub

    Private Sub MoveLbl_MouseUp(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseUp
        drag = False
        Me.Refresh()
    End Sub
    Private Sub BranchStockFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The short date format is written for the current Windows user in the registry on every
        ' load, so it reaches beyond this form.
        Microsoft.Win32.Registry.SetValue("HKEY_CURRENT_USER\Control Panel\International", "sShortDate", "dd/MM/yyyy")

        ' Both adapters take their connection string from Form1's text box before filling; cell 0
        ' of the product list's current row supplies the item code.
        If ProductListFrm.Visible = True Then
            Me.TransactionsTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            Me.BranchHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            If ProductListFrm.ItemHeadTblDataGridView.CurrentRow IsNot Nothing Then Me.TransactionsTBLTableAdapter.FillByMItemCode(Me.DordaFenDBDataSet.TransactionsTBL, CStr(ProductListFrm.ItemHeadTblDataGridView.CurrentRow.Cells(0).Value))
            Me.BranchHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.BranchHeadTbl)
        End If

        If MainTransaction2.Visible = True Then
            Me.TransactionsTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            Me.BranchHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            ' Cell 17 of the current row holds the item code here; without a current row nothing
            ' is loaded. If both forms are visible, this fill replaces the earlier one because
            ' ClearBeforeFill is True.
            If MainTransaction2.TransactionsTBLDataGridView.CurrentRow IsNot Nothing Then Me.TransactionsTBLTableAdapter.FillByMItemCode(Me.DordaFenDBDataSet.TransactionsTBL, CStr(MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(17).Value))
            Me.BranchHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.BranchHeadTbl)
        End If

        ' Only branches whose BranchIsEnable text equals 'Enable' are shown; the filter is set
        ' even when neither source form is visible and nothing was filled.
        BranchHeadTblBindingSource.Filter = "BranchIsEnable = 'Enable'"


    End Sub

    Private Sub BranchHeadTblBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles BranchHeadTblBindingNavigatorSaveItem.Click
        ' Validate and EndEdit push pending grid edits into the data set first, otherwise
        ' UpdateAll would not see them.
        Me.Validate()
        Me.BranchHeadTblBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub BranchStockFrm_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' Each activation stretches the rectangle shape over the whole form from its top-left
        ' corner, following any size change.
        Me.RectangleShape2.Width = Me.Width
        Me.RectangleShape2.Height = Me.Height

        Me.RectangleShape2.Left = 0
        Me.RectangleShape2.Top = 0
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' Closing by button or by Escape both return focus to the search box on MainTransaction2.
        Me.Close()
        MainTransaction2.SearchText2.Focus()
    End Sub

    Private Sub BranchStockFrm_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
            MainTransaction2.SearchText2.Focus()
        End If
    End Sub

End Class
