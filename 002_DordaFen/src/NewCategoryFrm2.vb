' Adds a new category row to the CategoryHead table from a typed name and a default tax class
' chosen in ComboBox1, and keeps the caller forms' category lists in step. On load it fills the
' CategoryHead and TaxHeadTbl adapters and reads the user group's "PNew" permission for 'Category
' Of Items' into pernewtxt, which permissiontimer checks once to close the form when it is
' "Block". Both save buttons run the same sequence: reject leading or trailing spaces, look the
' name up for a duplicate, require both fields, insert, then refill the CategoryHead adapter of
' the first visible caller form. Save-and-close then closes, while save-new rebuilds the controls
' and reruns the load handler to give an empty form. A link copies a chosen picture into the
' document folder under the category name and shows it.
Imports System.Data.SqlClient

Namespace Global.DordaFen
Public Class NewCategoryFrm2
    Dim con As New SqlConnection
    Dim cmd As New SqlCommand
    ''' <summary>
    ''' con2 and cmd2 are shared by both save handlers for the duplicate lookup, and con21 and cmd21
    ''' serve the permission lookup in the load handler, so each is reused across calls.
    ''' </summary>
    Dim con2 As New SqlConnection
    Dim cmd2 As New SqlCommand
    Dim con21 As New SqlConnection
    Dim cmd21 As New SqlCommand

    ''' <summary>
    ''' Drag state for moving the window by MoveLbl: mousex and mousey hold the cursor's offset from
    ''' the form's corner, taken on mouse down.
    ''' </summary>
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer
    Private Sub MoveLbl_MouseMove(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseMove
        ' Keeps the grip point fixed, e.g. form at (400,250) and cursor at (500,300) give offsets
        ' 100 and 50, so moving the cursor to (520,310) puts the form at (420,260).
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

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub NewCategoryFrm_Load(sender As Object, e As EventArgs) Handles Me.Load

        ' Each adapter gets its connection string before Fill, so the lists come from the database
        ' named in Form1.DTConText.
        Me.CategoryHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.CategoryHeadTableAdapter.Fill(Me.DordaFenDBDataSet.CategoryHead)
        Me.TaxHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.TaxHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.TaxHeadTbl)
        ''''''''''''permissions'''''''''''

        con21.ConnectionString = Form1.DTConText.Text
        ' con21 is a field and this handler is called again by SaveNew_Click, so an open
        ' connection is closed before reopening.
        If con21.State = ConnectionState.Open Then
            con21.Close()
        End If
        con21.Open()
        cmd21 = con21.CreateCommand
        cmd21.CommandType = CommandType.Text
        cmd21.CommandText = "SELECT PNew FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'Category Of Items'"
        ' The user group label, not a user name, is matched against PerUserName.
        cmd21.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UsergroupLBL.Text)
        cmd21.ExecuteNonQuery()
        Dim PerDR21 As SqlDataReader = cmd21.ExecuteReader

        ' With no permission row pernewtxt keeps its current text, and only the exact value
        ' "Block" makes the timer close the form.
        If PerDR21.Read Then
            pernewtxt.Text = PerDR21.Item(0).ToString

        End If
        con21.Close()
    End Sub

    ''' <summary>
    ''' Handles SaveAndClose and is also called by F6 from the key handler.
    ''' </summary>
    Private Sub SaveBtn_Click(sender As Object, e As EventArgs) Handles SaveAndClose.Click

        Dim leftstring As String
        Dim rightstring As String
        Dim checktxt As String = CategNewText.Text
        ' Left and Right with length 1 take the first and last characters, e.g. " Tools" gives
        ' leftstring " "; for an empty name both are "", so the check passes and the emptiness
        ' test further down catches it.
        leftstring = Microsoft.VisualBasic.Left(checktxt, 1)
        Dim righttxt As String = CategNewText.Text
        rightstring = Microsoft.VisualBasic.Right(righttxt, 1)

        If leftstring = " " Or rightstring = " " Then
            ErrorUnwantedSpaces.ShowDialog()
        Else

            '''''''''chek again''''''''


            con2.ConnectionString = Form1.DTConText.Text
            If con2.State = ConnectionState.Open Then
                con2.Close()
            End If
            con2.Open()
            cmd2 = con2.CreateCommand
            cmd2.CommandType = CommandType.Text
            ' The match is made by SQL Server under the column's collation, so with a
            ' case-insensitive collation "tools" would find "Tools".
            cmd2.CommandText = "Select CategoryName FROM CategoryHead WHERE CategoryName = @CategoryName"
            cmd2.Parameters.AddWithValue("@CategoryName", CategNewText.Text)
            cmd2.ExecuteNonQuery()
            Dim DR2 As SqlDataReader = cmd2.ExecuteReader
            Dim Sname As String

            If DR2.Read Then
                Sname = DR2.Item(0).ToString
            End If

            con2.Close()


            ' Sname stays Nothing when no row matched, and VB string = treats Nothing as "". So the
            ' name is compared only when a row was read, and an empty name reaches the fill check.
            If Sname IsNot Nothing AndAlso CategNewText.Text = Sname Then
                MsgBox("Category already exist")
            Else
                If CategNewText.Text = "" Or ComboBox1.Text = "" Then
                    MsgBox("Please Fill Compleatly")
                Else
                    ' The insert uses a connection built from MdiMainFrm.DTConText, while the
                    ' lookup and all adapter fills use Form1.DTConText.
                    Dim CategoryCon As New SqlConnection(MdiMainFrm.DTConText.Text & ";Persist Security Info=True")
                    Dim CategoryCmd As New SqlCommand("insert into CategoryHead
(CategoryName,
CategoryDefTaxClass,
CategorySort,
IsEnable)

values(

@CCategoryName,
@CCategoryDefTaxClass,
@CCategorySort,
@CIsEnable)", CategoryCon)
                    CategoryCmd.Parameters.Add("@CCategoryName", SqlDbType.VarChar).Value = CategNewText.Text
                    CategoryCmd.Parameters.Add("@CCategoryDefTaxClass", SqlDbType.VarChar).Value = ComboBox1.Text
                    ' Every new category starts with sort value 0 and IsEnable set to "Enable".
                    CategoryCmd.Parameters.Add("@CCategorySort", SqlDbType.Money).Value = 0
                    CategoryCmd.Parameters.Add("@CIsEnable", SqlDbType.VarChar).Value = "Enable"

                    If CategoryCon.State = ConnectionState.Open Then
                        CategoryCon.Close()
                    End If
                    CategoryCon.Open()
                    ' One inserted row is expected; any other count shows "Error", but the refresh
                    ' and close below still run.
                    If (CategoryCmd.ExecuteNonQuery() = 1) Then

                    Else
                        MsgBox("Error")
                    End If
                    CategoryCon.Close()

                    ' Only the first visible form in the order NewItemFrm, EditItemFrm,
                    ' CategoryList, NewProperty is refreshed; the refill comes after the insert so
                    ' the new name is in the list before CategoryCmb.Text selects it.
                    If NewItemFrm.Visible = True Then
                        NewItemFrm.CategoryHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                        NewItemFrm.CategoryHeadTableAdapter.Fill(NewItemFrm.DordaFenDBDataSet.CategoryHead)
                        NewItemFrm.CategoryCmb.Text = CategNewText.Text
                        Me.Close()
                    ElseIf EditItemFrm.Visible = True Then
                        EditItemFrm.CategoryHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                        EditItemFrm.CategoryHeadTableAdapter.Fill(EditItemFrm.DordaFenDBDataSet.CategoryHead)
                        EditItemFrm.CategoryCmb.Text = CategNewText.Text
                        Me.Close()

                    ElseIf CategoryList.Visible = True Then
                        CategoryList.CategoryHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                        CategoryList.CategoryHeadTableAdapter.Fill(CategoryList.DordaFenDBDataSet.CategoryHead)

                        Me.Close()

                    ElseIf NewProperty.Visible = True Then
                        NewProperty.CategoryHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                        NewProperty.CategoryHeadTableAdapter.Fill(NewProperty.DordaFenDBDataSet.CategoryHead)
                        NewProperty.CategoryCmb.Text = CategNewText.Text
                        Me.Close()
                    Else
                        Me.Close()
                    End If
                End If
            End If
        End If


    End Sub

    Private Sub NewCategoryFrm_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' Stretches RectangleShape2 to the form's full size each time the form is activated.
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub

    ''' <summary>
    ''' The category name is required because it becomes the image file name.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked

        ' Any error in the copy section jumps to L0, which still goes on to try loading the
        ' picture.
        On Error GoTo L0
        If MdiMainFrm.PathTxt.Text = "" Then
            MsgBox("Please Assign Document Directory On Application Settings. ")

        Else

            If CategNewText.Text = "" Then
                MsgBox("Please Enter a TaxClass")

            Else

                With OpenFileDialog1
                    If .ShowDialog() = Windows.Forms.DialogResult.OK Then
                        NewImportImg.Text = .FileName
                    End If
                End With

                ' E.g. PathTxt "C:\Docs" and name "Tools" give "C:\Docs\Category\Tools.jpg".
                Dim selPath As String = MdiMainFrm.PathTxt.Text & "\Category\"
                Dim txtName As String = CategNewText.Text
                txtName = txtName + ".jpg"

                Dim NewFile As String
                NewFile = selPath + txtName

                If NewImportImg.Text <> "" Then
                    ' Image.FromFile keeps its file locked until the image is disposed, so the
                    ' shown picture is released before the copy may overwrite that same file.
                    If ItemImagePictureBox1.Image IsNot Nothing Then ItemImagePictureBox1.Image.Dispose()
                    ItemImagePictureBox1.Image = Nothing
                    ' AllDialogs shows the progress and overwrite prompts, and DoNothing means
                    ' cancelling a prompt raises no error.
                    FileIO.FileSystem.CopyFile _
                     (NewImportImg.Text, NewFile, Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, Microsoft.VisualBasic.FileIO.UICancelOption.DoNothing)


                Else
                    MsgBox("Please Select File")

                End If

            End If
        End If
L0:

        ' Runs on every path, including after the earlier messages, to show whatever file exists
        ' under the current name; if none loads, the error jumps to L1 and the picture stays
        ' empty.
        On Error GoTo L1

        ItemImagePictureBox1.Image = Nothing
        Dim FilName As String
        Dim selPath2 As String

        FilName = CategNewText.Text & ".jpg"

        selPath2 = MdiMainFrm.PathTxt.Text & "\Category\"


        ItemImagePictureBox1.Image = Image.FromFile(selPath2 & FilName)
L1:
    End Sub

    Private Sub NewCategoryFrm_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' Enter is turned into Tab to move focus to the next control, and F6 acts as
        ' save-and-close.
        If e.KeyCode = Keys.Return Then
            SendKeys.Send("{TAB}")
            e.Handled = True
        End If
        If e.KeyCode = Keys.F6 Then
            SaveBtn_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' The timer acts once: it is disabled whether or not the permission is "Block".
    ''' </summary>
    Private Sub permissiontimer_Tick(sender As Object, e As EventArgs) Handles permissiontimer.Tick

        If pernewtxt.Text = "Block" Then
            permissiontimer.Enabled = False
            MsgBox("User permission denied.")

            Me.Close()
        End If


        permissiontimer.Enabled = False
    End Sub

    ''' <summary>
    ''' Same checks and insert as SaveBtn_Click, but the form is reset for another entry instead of
    ''' closing; no caller combo box is set and EditItemFrm is not checked.
    ''' </summary>
    Private Sub SaveNew_Click(sender As Object, e As EventArgs) Handles SaveNew.Click


        Dim leftstring As String
        Dim rightstring As String
        Dim checktxt As String = CategNewText.Text
        leftstring = Microsoft.VisualBasic.Left(checktxt, 1)
        Dim righttxt As String = CategNewText.Text
        rightstring = Microsoft.VisualBasic.Right(righttxt, 1)

        If leftstring = " " Or rightstring = " " Then
            ErrorUnwantedSpaces.ShowDialog()
        Else

            '''''''''chek again''''''''


            con2.ConnectionString = Form1.DTConText.Text
            If con2.State = ConnectionState.Open Then
                con2.Close()
            End If
            con2.Open()
            cmd2 = con2.CreateCommand
            cmd2.CommandType = CommandType.Text
            cmd2.CommandText = "Select CategoryName FROM CategoryHead WHERE CategoryName = @CategoryName"
            cmd2.Parameters.AddWithValue("@CategoryName", CategNewText.Text)
            cmd2.ExecuteNonQuery()
            Dim DR2 As SqlDataReader = cmd2.ExecuteReader
            Dim Sname As String

            If DR2.Read Then
                Sname = DR2.Item(0).ToString
            End If

            con2.Close()


            If Sname IsNot Nothing AndAlso CategNewText.Text = Sname Then
                MsgBox("Category already exist")
            Else
                If CategNewText.Text = "" Or ComboBox1.Text = "" Then
                    MsgBox("Please Fill Compleatly")
                Else

                    Dim CategoryCon As New SqlConnection(MdiMainFrm.DTConText.Text & ";Persist Security Info=True")
                    Dim CategoryCmd As New SqlCommand("insert into CategoryHead
(CategoryName,
CategoryDefTaxClass,
CategorySort,
IsEnable)

values(

@CCategoryName,
@CCategoryDefTaxClass,
@CCategorySort,
@CIsEnable)", CategoryCon)

                    CategoryCmd.Parameters.Add("@CCategoryName", SqlDbType.VarChar).Value = CategNewText.Text
                    CategoryCmd.Parameters.Add("@CCategoryDefTaxClass", SqlDbType.VarChar).Value = ComboBox1.Text
                    CategoryCmd.Parameters.Add("@CCategorySort", SqlDbType.Money).Value = 0
                    CategoryCmd.Parameters.Add("@CIsEnable", SqlDbType.VarChar).Value = "Enable"

                    If CategoryCon.State = ConnectionState.Open Then
                        CategoryCon.Close()
                    End If
                    CategoryCon.Open()
                    If (CategoryCmd.ExecuteNonQuery() = 1) Then

                    Else
                        MsgBox("Error")
                    End If
                    CategoryCon.Close()

                    If NewItemFrm.Visible = True Then
                        NewItemFrm.CategoryHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                        NewItemFrm.CategoryHeadTableAdapter.Fill(NewItemFrm.DordaFenDBDataSet.CategoryHead)
                        ' Clearing and re-creating the designer controls empties every field, and
                        ' rerunning the load handler refills the lists and the permission; sender
                        ' is unused there, so passing e is harmless.
                        Me.Controls.Clear()
                        Me.InitializeComponent()
                        NewCategoryFrm_Load(e, e)

                        ' The form stays active after the reset, so Activated does not run again
                        ' and the rectangle is sized here instead.
                        RectangleShape2.Width = Me.Width
                        RectangleShape2.Height = Me.Height
                        RectangleShape2.Left = 0
                        RectangleShape2.Top = 0

                    ElseIf CategoryList.Visible = True Then

                        CategoryList.CategoryHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                        CategoryList.CategoryHeadTableAdapter.Fill(CategoryList.DordaFenDBDataSet.CategoryHead)

                        Me.Controls.Clear()
                        Me.InitializeComponent()
                        NewCategoryFrm_Load(e, e)

                        RectangleShape2.Width = Me.Width
                        RectangleShape2.Height = Me.Height
                        RectangleShape2.Left = 0
                        RectangleShape2.Top = 0
                    ElseIf NewProperty.Visible = True Then
                        NewProperty.CategoryHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                        NewProperty.CategoryHeadTableAdapter.Fill(NewProperty.DordaFenDBDataSet.CategoryHead)
                        Me.Controls.Clear()
                        Me.InitializeComponent()
                        NewCategoryFrm_Load(e, e)

                        RectangleShape2.Width = Me.Width
                        RectangleShape2.Height = Me.Height
                        RectangleShape2.Left = 0
                        RectangleShape2.Top = 0
                    Else

                        Me.Controls.Clear()
                        Me.InitializeComponent()
                        NewCategoryFrm_Load(e, e)

                        RectangleShape2.Width = Me.Width
                        RectangleShape2.Height = Me.Height
                        RectangleShape2.Left = 0
                        RectangleShape2.Top = 0
                    End If
                End If
            End If
        End If


    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Opens the tax class form as a child of MdiMainFrm; ComboBox1 is not refilled from here
        ' when it saves.
        NewTaxClassFrm.MdiParent = MdiMainFrm
        NewTaxClassFrm.Show()
    End Sub

    Private Sub CategNewText_TextChanged(sender As Object, e As EventArgs) Handles CategNewText.TextChanged
        ' Strips quotes, "!", "%", "*", "`" and "&" as they are typed, e.g. "Tom's" becomes
        ' "Toms"; removing the quote keeps the filter literal below well formed, and "%" and "*"
        ' would otherwise act as wildcards in it.
        CategNewText.Text = CategNewText.Text.Replace("""", "")
        CategNewText.Text = CategNewText.Text.Replace("'", "")
        CategNewText.Text = CategNewText.Text.Replace("!", "")
        CategNewText.Text = CategNewText.Text.Replace("%", "")
        CategNewText.Text = CategNewText.Text.Replace("*", "")
        CategNewText.Text = CategNewText.Text.Replace("`", "")
        CategNewText.Text = CategNewText.Text.Replace("&", "")

        ' An empty name leaves the previous filter in place, so the list keeps showing the last
        ' matches.
        If CategNewText.Text <> "" Then
            CategoryHeadBindingSource.Filter = "CategoryName Like '%" & CategNewText.Text & "%'"
        End If
    End Sub

    ''' <summary>
    ''' One-shot timer that puts the cursor in the name box once the form is up, then disables
    ''' itself.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick

        CategNewText.Focus()
        Timer1.Enabled = False
    End Sub
End Class
End Namespace
