' Lists item categories from the SQL database, lets the user search, add, edit or delete them, and
' attach a picture to each one. Before each action, a row in UsrPrmiss is read for the logged-in
' user and the 'Category Of Items' voucher; only the value "Block" stops the action. Selecting a
' grid row loads the category's image from the document directory and fills the lower grid with
' that category's items. Each database action uses its own connection and command field, and sets
' the connection string again from the shared connection text box before opening it. The form has
' no standard title bar handling, so it is dragged by a label.
Imports System.Data.SqlClient
Imports System.IO


Public Class CategoryList
    ''' <summary>
    ''' Each SqlConnection/SqlCommand pair belongs to one handler: 2 and 3 check references before a
    ''' delete, 6 runs the delete, and 20 to 23 read the view, new, edit and delete permissions.
    ''' </summary>
    Dim con2 As New SqlConnection
    Dim cmd2 As New SqlCommand

    Dim con3 As New SqlConnection
    Dim cmd3 As New SqlCommand
    Dim con6 As New SqlConnection
    Dim cmd6 As New SqlCommand

    Dim con20 As New SqlConnection
    Dim cmd20 As New SqlCommand
    Dim con21 As New SqlConnection
    Dim cmd21 As New SqlCommand
    Dim con22 As New SqlConnection
    Dim cmd22 As New SqlCommand
    Dim con23 As New SqlConnection
    Dim cmd23 As New SqlCommand
    ''' <summary>
    ''' Drag state for moving the form. mousex and mousey hold the cursor's offset from the form's
    ''' top-left corner, taken when the button goes down.
    ''' </summary>
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer

    Private Sub MoveLbl_MouseMove(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseMove
        If drag Then
            ' Keeps the offset recorded at MouseDown. For example, Left 100 and cursor X 150 give
            ' mousex 50; moving the cursor to X 300 puts Left at 250.
            Me.Top = Cursor.Position.Y - mousey
            Me.Left = Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub MoveLbl_MouseDown(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseDown
        drag = True
        mousex = Cursor.Position.X - Me.Left
        mousey = Cursor.Position.Y - Me.Top
    End Sub

    Private Sub MoveLbl_MouseUp(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseUp
        drag = False
        Me.Refresh()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub CategoryList_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The connection string is reassigned on every load, so a changed connection text takes
        ' effect the next time the form opens.
        con20.ConnectionString = Form1.DTConText.Text
        If con20.State = ConnectionState.Open Then
            con20.Close()
        End If
        con20.Open()
        cmd20 = con20.CreateCommand
        cmd20.CommandType = CommandType.Text
        cmd20.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @user and PVoucher = 'Category Of Items'"
        cmd20.Parameters.AddWithValue("@user", MdiMainFrm.UserLBL.Text)
        cmd20.ExecuteNonQuery()
        Dim PView20 As String
        Dim reader20 As SqlDataReader = cmd20.ExecuteReader
        ' If the user has no UsrPrmiss row, PView20 stays Nothing, which is not equal to "Block",
        ' so viewing is allowed.
        If reader20.Read Then
            PView20 = reader20.Item(0).ToString
        End If
        con20.Close()
        ' When blocked, the form still opens but the category grid is never filled, so it stays
        ' empty.
        If PView20 = "Block" Then
            MsgForm.MsgLabel.Text = "User permission denied."
            MsgForm.Show()
            MsgForm.TopMost = True
        Else
            CategoryHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            Me.CategoryHeadTableAdapter.Fill(Me.DordaFenDBDataSet.CategoryHead)
        End If
    End Sub

    Private Sub CategoryList_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' Stretches RectangleShape2 over the whole client area each time the form is activated, so
        ' it matches the current size.
        RectangleShape2.Width = Width
        RectangleShape2.Height = Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub

    Private Sub CategoryHeadBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles CategoryHeadBindingNavigatorSaveItem.Click
        ' Validate commits the cell being edited, EndEdit pushes the binding source's pending row
        ' into the DataSet, and UpdateAll then writes every changed table back to the database.
        Me.Validate()
        Me.CategoryHeadBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub

    Private Sub SearchText2_TextChanged(sender As Object, e As EventArgs) Handles SearchText2.TextChanged
        On Error GoTo L0

        ' Single quotes are doubled so names such as O'Neil give the valid filter CategoryName
        ' Like '%O''Neil%'. If the expression still fails, the error handler skips the assignment
        ' and the previous filter remains.
        CategoryHeadBindingSource.Filter = "CategoryName Like '%" & SearchText2.Text.Replace("'", "''") & "%'"
L0:

    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        On Error GoTo L0


        ' Each check below ends by jumping to L0. That means the preview reload after L0 runs even
        ' when no file was copied.
        If MdiMainFrm.PathTxt.Text = "" Then
            MsgForm.MsgLabel.Text = "Please Assign Document Directory On Application Settings."
            MsgForm.Show()
            MsgForm.TopMost = True
            GoTo L0
        End If

        ' Cell 0 is the category name. It is also the image file name, so an empty name cannot be
        ' given a picture.
        If CategoryHeadDataGridView.CurrentRow.Cells(0).Value = "" Then
            MsgForm.MsgLabel.Text = "Please Select a TaxClass"
            MsgForm.Show()
            MsgForm.TopMost = True
            GoTo L0
        End If

        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            NewImportImg.Text = OpenFileDialog1.FileName
        Else
            NewImportImg.Text = ""
        End If
        Dim sourcePath = MdiMainFrm.PathTxt.Text + "\Category\"
        Dim SourceFileName = CategoryHeadDataGridView.CurrentRow.Cells(0).Value + ".jpg"
        Dim fullPathSource = Path.Combine(sourcePath, SourceFileName)
        If NewImportImg.Text <> "" Then
            ' AllDialogs shows the shell's progress and overwrite prompts. With
            ' UICancelOption.DoNothing, cancelling those prompts returns without raising an error.
            FileIO.FileSystem.CopyFile(
                NewImportImg.Text, fullPathSource, FileIO.UIOption.AllDialogs, FileIO.UICancelOption.DoNothing)

        Else
            MsgForm.MsgLabel.Text = "Please Select File"
            MsgForm.Show()
            MsgForm.TopMost = True
            GoTo L0
        End If

L0:
        On Error GoTo L1

        ' The old bitmap is disposed before the new one is loaded, so its GDI resources are
        ' released straight away rather than left for collection.
        Dim oldImage As System.Drawing.Image = ItemImagePictureBox1.Image
        ItemImagePictureBox1.Image = Nothing
        If oldImage IsNot Nothing Then oldImage.Dispose()

        Dim sourceFileName2 = CategoryHeadDataGridView.CurrentRow.Cells(0).Value + ".jpg"
        Dim sourcePath2 = MdiMainFrm.PathTxt.Text + "\Category\"
        ItemImagePictureBox1.Image = LoadImageUnlocked(Path.Combine(sourcePath2, sourceFileName2))

L1:
    End Sub

    ''' <summary>
    ''' Copies the picture into a new Bitmap and disposes the instance loaded from disk.
    ''' Image.FromFile keeps its file locked while it lives, so the copy lets the same .jpg be
    ''' overwritten later by the import link.
    ''' </summary>
    Private Function LoadImageUnlocked(ByVal fileName As String) As System.Drawing.Image
        Using img As System.Drawing.Image = System.Drawing.Image.FromFile(fileName)
            Return New System.Drawing.Bitmap(img)
        End Using
    End Function

    Private Sub CategoryHeadDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles CategoryHeadDataGridView.CellContentClick

    End Sub

    Private Sub CategoryHeadDataGridView_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles CategoryHeadDataGridView.CellEnter
        ' A missing or unreadable image raises an error that jumps to L0, so the item grid is
        ' still refilled for categories that have no picture.
        On Error GoTo L0
        Dim oldImage As System.Drawing.Image = ItemImagePictureBox1.Image
        ItemImagePictureBox1.Image = Nothing
        If oldImage IsNot Nothing Then oldImage.Dispose()

        Dim sourceFileName2 = CategoryHeadDataGridView.CurrentRow.Cells(0).Value + ".jpg"
        Dim sourcePath2 = MdiMainFrm.PathTxt.Text + "\Category\"
        ItemImagePictureBox1.Image = LoadImageUnlocked(Path.Combine(sourcePath2, sourceFileName2))

L0:
        On Error GoTo L1
        ItemHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        ' Loads into the lower grid only the items whose category equals the selected category
        ' name.
        ItemHeadTblTableAdapter.FillByItemCategory(Me.DordaFenDBDataSet.ItemHeadTbl, CategoryHeadDataGridView.CurrentRow.Cells(0).Value)

L1:
    End Sub

    Private Sub CategoryList_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown

        ' Both arrow keys send focus to the category grid, so the selection can be moved from the
        ' keyboard.
        If e.KeyCode = Keys.Down Then
            CategoryHeadDataGridView.Focus()
        End If

        If e.KeyCode = Keys.Up Then
            CategoryHeadDataGridView.Focus()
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
        cmd21.CommandText = "SELECT PNew FROM UsrPrmiss WHERE PerUserName = @user and PVoucher = 'Category Of Items'"
        cmd21.Parameters.AddWithValue("@user", MdiMainFrm.UserLBL.Text)
        cmd21.ExecuteNonQuery()
        Dim PView21 As String
        Dim reader21 As SqlDataReader = cmd21.ExecuteReader
        If reader21.Read Then
            ' As with viewing, a missing permission row leaves the value Nothing and counts as
            ' allowed.
            PView21 = reader21.Item(0).ToString
        End If
        con21.Close()
        If PView21 = "Block" Then
            MsgForm.MsgLabel.Text = "User permission denied."
            MsgForm.Show()
            MsgForm.TopMost = True
        Else

            NewCategoryFrm2.Show()
            NewCategoryFrm2.TopMost = True
        End If
    End Sub

    Private Sub EditBtn_Click(sender As Object, e As EventArgs) Handles EditBtn.Click
        If CategoryHeadDataGridView.CurrentRow Is Nothing Then GoTo L0
        ' The "<Default>" category is protected from editing by its name in cell 0.
        If CategoryHeadDataGridView.CurrentRow.Cells(0).Value = "<Default>" Then
            MsgForm.MsgLabel.Text = "Can't Edit Default Category"
            MsgForm.Show()
            MsgForm.TopMost = True
            GoTo L0
        End If

        con22.ConnectionString = Form1.DTConText.Text
        If con22.State = ConnectionState.Open Then
            con22.Close()
        End If
        con22.Open()
        cmd22 = con22.CreateCommand
        cmd22.CommandType = CommandType.Text
        cmd22.CommandText = "SELECT PEdit FROM UsrPrmiss WHERE PerUserName = @user and PVoucher = 'Category Of Items'"
        cmd22.Parameters.AddWithValue("@user", MdiMainFrm.UserLBL.Text)
        cmd22.ExecuteNonQuery()
        Dim PView22 As String
        Dim reader22 As SqlDataReader = cmd22.ExecuteReader
        If reader22.Read Then
            PView22 = reader22.Item(0).ToString
        End If
        con22.Close()
        If PView22 = "Block" Then
            MsgForm.MsgLabel.Text = "User permission denied."
            MsgForm.Show()
            MsgForm.TopMost = True
            GoTo L0
        End If

        ' EditCategory is shown without the selected name being passed to it.
        EditCategory.Show()
        EditCategory.TopMost = True
L0:
    End Sub

    Private Sub DeleteBtn_Click(sender As Object, e As EventArgs) Handles DeleteBtn.Click
        If CategoryHeadDataGridView.CurrentRow Is Nothing Then GoTo L0
        If CategoryHeadDataGridView.CurrentRow.Cells(0).Value = "<Default>" Then
            MsgForm.MsgLabel.Text = "Can't Deete Default Category"
            MsgForm.Show()
            MsgForm.TopMost = True
            GoTo L0
        End If

        ' Deletion is refused while MainTransaction2 is open, so a voucher on screen cannot be
        ' left pointing at a category that no longer exists.
        If MainTransaction2.Visible = True Then
            MsgForm.MsgLabel.Text = "Please Close Transaction Voucher Before Delete."
            MsgForm.Show()
            MsgForm.TopMost = True
            GoTo L0
        End If

        con23.ConnectionString = Form1.DTConText.Text
        If con23.State = ConnectionState.Open Then
            con23.Close()
        End If
        con23.Open()
        cmd23 = con23.CreateCommand
        cmd23.CommandType = CommandType.Text
        cmd23.CommandText = "SELECT PDelete FROM UsrPrmiss WHERE PerUserName = @user and PVoucher = 'Category Of Items'"
        cmd23.Parameters.AddWithValue("@user", MdiMainFrm.UserLBL.Text)
        cmd23.ExecuteNonQuery()
        Dim PView23 As String
        Dim reader23 As SqlDataReader = cmd23.ExecuteReader
        If reader23.Read Then
            PView23 = reader23.Item(0).ToString
        End If
        con23.Close()
        If PView23 = "Block" Then
            MsgForm.MsgLabel.Text = "User permission denied."
            MsgForm.Show()
            MsgForm.TopMost = True
            GoTo L0
        End If

        Dim C2 As String

        con2.ConnectionString = Form1.DTConText.Text
        If con2.State = ConnectionState.Open Then
            con2.Close()
        End If
        con2.Open()
        cmd2 = con2.CreateCommand
        cmd2.CommandType = CommandType.Text
        cmd2.CommandText = "Select MCategory FROM TransactionsTBL WHERE MCategory = @cat"
        cmd2.Parameters.AddWithValue("@cat", Convert.ToString(CategoryHeadDataGridView.CurrentRow.Cells(0).Value))
        cmd2.ExecuteNonQuery()
        Dim reader2 As SqlDataReader = cmd2.ExecuteReader
        ' Only the first matching row is read, to find out whether any transaction uses the
        ' category. With no rows, C2 stays Nothing, which VB treats as equal to "", so the check
        ' passes.
        If reader2.Read Then
            C2 = reader2.Item(0).ToString
        End If
        con2.Close()
        If C2 <> "" Then
            MsgForm.MsgLabel.Text = "Cant Delete, This Category connected with Transactions."
            MsgForm.Show()
            MsgForm.TopMost = True
            GoTo L0
        End If

        Dim C3 As String

        con3.ConnectionString = Form1.DTConText.Text
        If con3.State = ConnectionState.Open Then
            con3.Close()
        End If
        con3.Open()
        cmd3 = con3.CreateCommand
        cmd3.CommandType = CommandType.Text
        cmd3.CommandText = "Select ItemCategory FROM ItemHeadTbl WHERE ItemCategory = @cat"
        cmd3.Parameters.AddWithValue("@cat", Convert.ToString(CategoryHeadDataGridView.CurrentRow.Cells(0).Value))
        cmd3.ExecuteNonQuery()
        Dim reader3 As SqlDataReader = cmd3.ExecuteReader
        ' Uses the same check against ItemHeadTbl, so a category still assigned to any item cannot
        ' be deleted.
        If reader3.Read Then
            C3 = reader3.Item(0).ToString
        End If
        con3.Close()
        If C3 <> "" Then
            MsgForm.MsgLabel.Text = "Cant Delete, This category connected with items."
            MsgForm.Show()
            MsgForm.TopMost = True
            GoTo L0
        End If



        ' This delete builds its connection string from MdiMainFrm.DTConText, not Form1.DTConText,
        ' and appends Persist Security Info=True.
        con6.ConnectionString = MdiMainFrm.DTConText.Text + ";Persist Security Info=True"
        If con6.State = ConnectionState.Open Then
            con6.Close()
        End If
        con6.Open()
        cmd6 = con6.CreateCommand
        cmd6.CommandType = CommandType.Text
        ' The delete matches on CategoryName. It runs only after the permission, default-name,
        ' open-voucher and two reference checks above have all passed.
        cmd6.CommandText = "delete FROM CategoryHead where CategoryName = @cat"
        cmd6.Parameters.AddWithValue("@cat", Convert.ToString(CategoryHeadDataGridView.CurrentRow.Cells(0).Value))
        cmd6.ExecuteNonQuery()
        con6.Close()


        CategoryHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        ' Refilling the grid removes the deleted row from the DataSet, so the grid does not keep
        ' showing it.
        Me.CategoryHeadTableAdapter.Fill(Me.DordaFenDBDataSet.CategoryHead)

L0:
    End Sub

    Private Sub FillByItemCategoryToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByItemCategoryToolStripButton.Click
        Try
            ' Fills the item grid from the toolstrip text box, not from the selected row. Any
            ' exception is shown to the user instead of being raised.
            Me.ItemHeadTblTableAdapter.FillByItemCategory(Me.DordaFenDBDataSet.ItemHeadTbl, Me.ItemCategoryToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub ItemHeadTblDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles ItemHeadTblDataGridView.CellContentClick

    End Sub

    Private Sub ItemHeadTblDataGridView_DoubleClick(sender As Object, e As EventArgs) Handles ItemHeadTblDataGridView.DoubleClick
        ' The product list is shown first, so it stays open even if reading the search mode below
        ' fails.
        ProductListFrm.Show()
        ProductListFrm.TopMost = True
        Dim SourcePath As String
        Dim Item As String
        On Error GoTo L0
        SourcePath = My.Application.Info.DirectoryPath
        Dim filepath1 As String = SourcePath + "\LSTItemSearch.dll"
        ' The file in the application folder is read as plain text, and its first line names the
        ' product list's search mode. If it is missing, the error jumps to L0 with Item still
        ' Nothing.
        Dim reader1 As System.IO.StreamReader = My.Computer.FileSystem.OpenTextFileReader(filepath1)
        Dim stringReader1 As String = reader1.ReadLine()
        Dim ReadData1 As String = stringReader1
        If ReadData1 <> "" Then
            Item = ReadData1
        End If
        reader1.Close()
L0:

        ' Each mode copies a different cell of the selected item row into the product list's
        ' search box: cell 0 for code, 1 for name, 2 for barcode, 3 for default language and 4 for
        ' description. Enabling Timer2 then lets that form act on the text. An unknown mode sets
        ' nothing.
        If Item = "Item Code Search" Then
            ProductListFrm.SearchText2.Text = ItemHeadTblDataGridView.CurrentRow.Cells(0).Value
            ProductListFrm.Timer2.Enabled = True
        End If

        If Item = "Item Name Search" Then
            ProductListFrm.SearchText2.Text = ItemHeadTblDataGridView.CurrentRow.Cells(1).Value
            ProductListFrm.Timer2.Enabled = True
        End If

        If Item = "Barcode Scan" Then
            ProductListFrm.SearchText2.Text = ItemHeadTblDataGridView.CurrentRow.Cells(2).Value
            ProductListFrm.Timer2.Enabled = True
        End If

        If Item = "Def Language Search" Then
            ProductListFrm.SearchText2.Text = ItemHeadTblDataGridView.CurrentRow.Cells(3).Value
            ProductListFrm.Timer2.Enabled = True
        End If

        If Item = "Description Search" Then
            ProductListFrm.SearchText2.Text = ItemHeadTblDataGridView.CurrentRow.Cells(4).Value
            ProductListFrm.Timer2.Enabled = True
        End If

    End Sub

    Private Sub MoveLbl_Click(sender As Object, e As EventArgs) Handles MoveLbl.Click

    End Sub
End Class
