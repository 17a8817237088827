Imports System.Data.SqlClient
Public Class EditCategory
    ''' <summary>
    ''' Reused by the four UPDATE statements in SaveAndClose_Click, and opened and closed around
    ''' each one in turn.
    ''' </summary>
    Dim con As New SqlConnection
    Dim cmd As New SqlCommand

    ''' <summary>
    ''' Used only for the duplicate-name lookup that runs before any update.
    ''' </summary>
    Dim con2 As New SqlConnection
    Dim cmd2 As New SqlCommand
    ''' <summary>
    ''' While drag is set, the form follows the pointer and keeps the offset taken on MouseDown, so
    ''' the point that was grabbed stays under the cursor.
    ''' </summary>
    Private Sub MoveLbl_MouseMove(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseMove
        If drag Then
            Me.Top = Cursor.Position.Y - mousey
            Me.Left = Cursor.Position.X - mousex
        End If
    End Sub

    ''' <summary>
    ''' This state is shared by the three MoveLbl handlers: MouseDown sets it, MouseMove reads it
    ''' and MouseUp clears it.
    ''' </summary>
    Dim drag As Boolean
    Dim mousex, mousey As Integer
    Private Sub MoveLbl_MouseDown(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseDown
        drag = True
        ' For example, with Left at 100 and the cursor at X 130, mousex becomes 30. If the cursor
        ' then moves to 200, MouseMove sets Left to 170.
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

    Private Sub EditCategory_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The adapter is pointed at the same connection string that every query in
        ' SaveAndClose_Click uses, and this must happen before Fill.
        Me.TaxHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.TaxHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.TaxHeadTbl)

        ' Reads the row currently selected in the CategoryList grid, where cell 0 holds the name
        ' and cell 1 the tax class. CategoryTemp keeps the original name, which later serves as
        ' @OldName in every update and as the baseline for the duplicate check.
        CategNamee.Text = CategoryList.CategoryHeadDataGridView.CurrentRow.Cells(0).Value
        CategoryTemp.Text = CategoryList.CategoryHeadDataGridView.CurrentRow.Cells(0).Value
        ' The tax class is copied only when CategoryList's tax class box is not empty; otherwise
        ' the combo keeps its default.
        If CategoryList.CategoryDefTaxClassTextBox.Text <> "" Then
            TaxClassCmb.Text = CategoryList.CategoryHeadDataGridView.CurrentRow.Cells(1).Value
        End If


    End Sub


    Private Sub EditCategory_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' On every activation the border shape is stretched to cover the whole form from its
        ' top-left corner.
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub

    Private Sub SaveAndClose_Click(sender As Object, e As EventArgs) Handles SaveAndClose.Click
        ' A name with a leading or trailing space is rejected. An empty name gives empty Left and
        ' Right results, so it passes this test and is caught by the empty-field check below.
        Dim Namechk As String = Me.CategNamee.Text
        Dim FirstChk As String = Microsoft.VisualBasic.Left(Namechk, 1)
        Dim EndChk As String = Microsoft.VisualBasic.Right(Namechk, 1)

        Dim SpacechkFirst As String = Microsoft.VisualBasic.Left(CategNamee.Text, 1)
        Dim SpacechkLast As String = Microsoft.VisualBasic.Right(CategNamee.Text, 1)

        If FirstChk = " " Or EndChk = " " Or SpacechkFirst = " " Or SpacechkLast = " " Then
            ErrorUnwantedSpaces.Show()
            ErrorUnwantedSpaces.TopMost = True
        Else
            If CategNamee.Text = "" Or TaxClassCmb.Text = "" Then
                MsgForm.MsgLabel.Text = "Please Fill Compleately"
                MsgForm.Show()
                MsgForm.TopMost = True
            Else
                With con2
                    Dim existingName As String

                    con2.ConnectionString = Form1.DTConText.Text
                    If con2.State = ConnectionState.Open Then con2.Close()
                    con2.Open()

                    cmd2 = con2.CreateCommand
                    cmd2.CommandType = CommandType.Text
                    cmd2.CommandText = "Select CategoryName FROM CategoryHead WHERE CategoryName = @CategoryName"
                    cmd2.Parameters.AddWithValue("@CategoryName", CategNamee.Text)
                    cmd2.ExecuteNonQuery()
                    ' If no row matches, existingName is left unset, so the comparison below fails
                    ' for any non-empty name.
                    Dim dr As SqlDataReader = cmd2.ExecuteReader

                    If dr.Read Then
                        existingName = dr.Item(0).ToString

                    End If

                    con2.Close()


                    ' A name counts as a duplicate only if it exists and differs from the original
                    ' name. For example, keeping "Food" as "Food" while changing only the tax
                    ' class finds "Food" but equals CategoryTemp, so the save goes ahead.
                    If CategNamee.Text = existingName And CategNamee.Text <> CategoryTemp.Text Then
                        MsgForm.MsgLabel.Text = "This Category Already Exist."
                        MsgForm.Show()
                        MsgForm.TopMost = True

                    Else
                        ' The wait cursor and disabled button stop a second click while the four
                        ' updates run.
                        Me.Cursor = Cursors.WaitCursor
                        SaveAndClose.Enabled = False

                        '''''''''''''''''''TRANSACTION TABLE''''''''''''''''
                        con.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
                        If con.State = ConnectionState.Open Then con.Close()
                        con.Open()

                        If con.State = ConnectionState.Open Then con.Close()
                        con.Open()

                        ' References held in other tables are renamed first. Each UPDATE matches
                        ' on the old name, so a category with no transactions or items simply
                        ' changes no rows here.
                        cmd = con.CreateCommand
                        cmd.CommandType = CommandType.Text
                        cmd.CommandText = "Update TransactionsTBL SET MCategory = @NewName where MCategory = @OldName"
                        cmd.Parameters.AddWithValue("@NewName", CategNamee.Text)
                        cmd.Parameters.AddWithValue("@OldName", CategoryTemp.Text)
                        cmd.ExecuteNonQuery()
                        con.Close()


                        '''''''''''''''''''''ITEMHEADTABLE''''''''''''''''''''''''
                        If con.State = ConnectionState.Open Then con.Close()
                        con.Open()

                        cmd = con.CreateCommand
                        cmd.CommandType = CommandType.Text
                        cmd.CommandText = "Update ItemHeadTbl SET ItemCategory = @NewName where ItemCategory = @OldName"
                        cmd.Parameters.AddWithValue("@NewName", CategNamee.Text)
                        cmd.Parameters.AddWithValue("@OldName", CategoryTemp.Text)
                        cmd.ExecuteNonQuery()
                        con.Close()

                        '''''''''''''''''''''''CATEGORYHEADTABLE''''''''''''''''''

                        If con.State = ConnectionState.Open Then con.Close()
                        con.Open()

                        cmd = con.CreateCommand
                        cmd.CommandType = CommandType.Text
                        ' The tax class is set by matching the old name, so it must run before the
                        ' rename at 149; after the rename, this WHERE clause would match no row.
                        cmd.CommandText = "Update CategoryHead SET CategoryDefTaxClass = @TaxClass where CategoryName = @OldName"
                        cmd.Parameters.AddWithValue("@TaxClass", TaxClassCmb.Text)
                        cmd.Parameters.AddWithValue("@OldName", CategoryTemp.Text)
                        cmd.ExecuteNonQuery()
                        con.Close()

                        If con.State = ConnectionState.Open Then con.Close()
                        con.Open()

                        cmd = con.CreateCommand
                        cmd.CommandType = CommandType.Text
                        ' The category row itself is renamed last, after every statement that
                        ' still relies on CategoryTemp finding it.
                        cmd.CommandText = "Update CategoryHead SET CategoryName = @NewName where CategoryName = @OldName"
                        cmd.Parameters.AddWithValue("@NewName", CategNamee.Text)
                        cmd.Parameters.AddWithValue("@OldName", CategoryTemp.Text)
                        cmd.ExecuteNonQuery()
                        con.Close()

                        Me.Cursor = Cursors.Default
                        SaveAndClose.Enabled = True

                        ' Refilling CategoryList's dataset makes its grid show the new name and
                        ' tax class before this form closes.
                        CategoryList.CategoryHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                        CategoryList.CategoryHeadTableAdapter.Fill(CategoryList.DordaFenDBDataSet.CategoryHead)

                        Me.Close()
                    End If
                End With
            End If

        End If

    End Sub

    'SPECIAL CHAR EXCLUSION
    Private Sub CategNamee_TextChanged(sender As Object, e As EventArgs) Handles CategNamee.TextChanged
        ' Each replacement assigns Text again, which raises TextChanged once more. That nested
        ' pass finds nothing left to strip, so the handler does not loop.
        CategNamee.Text = CategNamee.Text.Replace(ControlChars.Quote, "")
        CategNamee.Text = CategNamee.Text.Replace("'", "")
        CategNamee.Text = CategNamee.Text.Replace("!", "")
        CategNamee.Text = CategNamee.Text.Replace("%", "")
        CategNamee.Text = CategNamee.Text.Replace("*", "")
        CategNamee.Text = CategNamee.Text.Replace("`", "")
        CategNamee.Text = CategNamee.Text.Replace("&", "")
    End Sub
End Class
