' Lets the user browse a store table loaded from a SQL Server database, preview product pictures
' and download a row's file from its URL into a folder under the application directory. The Load
' handler fills the bound data set only when the login form reports the server online, and it
' closes the form if the fill fails. Selecting a grid row sets the preview image and the download
' button's caption. Clicking that button starts an asynchronous download, and the completion
' handler restores the UI and may open the download folder in Explorer.
Imports System.ComponentModel
Imports System.IO
Imports System.Data.SqlClient
Imports System.Net
Imports System.Threading.Thread

Public Class SysarexStoreFrm
    Dim con As New SqlConnection
    Dim cmd As New SqlCommand
    Dim rd As SqlDataReader

    ''' <summary>
    ''' The drag flag and cursor offsets are shared by the Panel2 mouse handlers so the borderless
    ''' form can be moved by dragging that panel.
    ''' </summary>
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer

    Private Sub Panel2_MouseMove(sender As Object, e As MouseEventArgs) Handles Panel2.MouseMove
        If drag Then
            ' The offset stored on MouseDown is kept constant. For example, with the cursor at X
            ' 500 and Left at 300, mousex is 200, so moving the cursor to 550 puts Left at 350.
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub Panel2_MouseDown(sender As Object, e As MouseEventArgs) Handles Panel2.MouseDown
        drag = True
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub

    Private Sub Panel2_MouseUp(sender As Object, e As MouseEventArgs) Handles Panel2.MouseUp
        drag = False
        Me.Refresh()
    End Sub

    Private Sub SysarexStoreFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The database is only touched when the login form's status label reads "Online";
        ' otherwise the grid stays empty.
        If Login02.ServerStatus.Text = "Online" Then
            con.ConnectionString = "Data Source=sql.store.example;Initial Catalog=StoreRegDb;Persist Security Info=True;User ID=<db-user>;Password=<db-password>"
            cmd.Connection = con

            Try
                con.Open()
                Me.StoreTBLTableAdapter.Fill(Me.QuarotixDataSet.StoreTBL)
                con.Close()
            Catch ex As Exception
                ' A failed fill marks the server offline on the login form, so it is reported as
                ' offline from then on.
                Login02.ServerStatus.Text = "Offline"
                MsgBox("Server Connection Failed")
                Me.Close()
            Finally
                con.Close()
            End Try
        End If


        PictureBox1.Image = ProductPic1PictureBox.Image
    End Sub

    Private Sub SysarexStoreFrm_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' The rectangle is stretched to the form's full size on every activation, so it follows
        ' any size change made while the form was inactive.
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0

    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        Me.Close()

    End Sub

    Private Sub StoreTBLBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles StoreTBLBindingNavigatorSaveItem.Click
        ' Validate commits any pending control edit, and EndEdit pushes the current row into the
        ' data table, before UpdateAll writes all changes to the database.
        Me.Validate()
        Me.StoreTBLBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.QuarotixDataSet)

    End Sub


    Private Sub ProductPic1PictureBox_Click(sender As Object, e As EventArgs) Handles ProductPic1PictureBox.Click
        PictureBox1.Image = ProductPic1PictureBox.Image

    End Sub

    Private Sub ProductPic2PictureBox_Click(sender As Object, e As EventArgs) Handles ProductPic2PictureBox.Click
        PictureBox1.Image = ProductPic2PictureBox.Image

    End Sub

    Private Sub ProductPic3PictureBox_Click(sender As Object, e As EventArgs) Handles ProductPic3PictureBox.Click
        PictureBox1.Image = ProductPic3PictureBox.Image

    End Sub

    Private Sub ProductPic4PictureBox_Click(sender As Object, e As EventArgs) Handles ProductPic4PictureBox.Click
        PictureBox1.Image = ProductPic4PictureBox.Image

    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        If StoreTBLDataGridView.CurrentRow Is Nothing Then Exit Sub
        ' Only rows whose second cell is "Supports" are downloadable. The third cell holds the
        ' source URL and the fourth holds a path appended to the application directory.
        If StoreTBLDataGridView.CurrentRow.Cells(1).Value = "Supports" Then
            Dim appStartPath As String
            appStartPath = Environment.CurrentDirectory & "\Downloads"
            Dim dir As String = appStartPath
            If Not Directory.Exists(dir) Then
                Directory.CreateDirectory(dir)
            End If
            Dim fileURL As String
            fileURL = StoreTBLDataGridView.CurrentRow.Cells(2).Value
            Try
                Dim tryconnet As Boolean
                tryconnet = My.Computer.Network.Ping("www.google.com")
                If tryconnet = True Then
                    Cursor = Cursors.WaitCursor
                    Dim gg As String
                    gg = StoreTBLDataGridView.CurrentRow.Cells(3).Value
                    Dim a As String
                    a = My.Application.Info.DirectoryPath
                    Dim b As String
                    ' Because b starts with the absolute application path, Path.Combine returns b
                    ' unchanged, so the AppData folder is ignored and the file goes under the
                    ' application directory.
                    b = a & gg
                    ' This rejects paths that leave the application folder. For example, a fourth
                    ' cell of "\..\x.zip" resolves outside it and the click silently ends.
                    If Not IsInsideFolder(a, Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), b)) Then
                        Cursor = Cursors.Default
                        Exit Sub
                    End If
                    Label1.Visible = True

                    ' Both buttons stay disabled until the completion handler re-enables them, so
                    ' only one download can run at a time.
                    Button9.Enabled = False
                    Button8.Enabled = False
                    Dim RemotePath = New Uri(fileURL)


                    Dim webclient = New WebClient()

                    Dim WRITE_PATH = New String(Path.Combine(
            Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData),
            b))

                    Dim file = New FileInfo(WRITE_PATH)
                    If Not Directory.Exists(file.Directory.FullName) Then
                        Directory.CreateDirectory(file.Directory.FullName)
                    End If

                    AddHandler webclient.DownloadFileCompleted, AddressOf webclient_DownloadDataCompleted

                    webclient.DownloadFileAsync(RemotePath, WRITE_PATH)

                End If
            Catch ex As Exception

                ' A failed ping, or having no network at all, is reported as no internet. Any
                ' other exception shows its own message.
                If My.Computer.Network.IsAvailable AndAlso Not TypeOf ex Is NetworkInformation.PingException Then
                    MsgBox(ex.Message)
                Else
                    MsgBox("Computer not connected to the internet.")
                End If
            End Try

        End If
    End Sub

    Private Shared Function IsInsideFolder(baseFolder As String, target As String) As Boolean
        ' A trailing separator is appended so that a base of "C:\App" does not match a sibling
        ' such as "C:\Apple\file".
        Dim root As String = Path.GetFullPath(baseFolder).TrimEnd(Path.DirectorySeparatorChar, Path.AltDirectorySeparatorChar) & Path.DirectorySeparatorChar
        Return Path.GetFullPath(target).StartsWith(root, StringComparison.OrdinalIgnoreCase)
    End Function

    Private Sub webclient_DownloadDataCompleted(sender As Object, e As System.ComponentModel.AsyncCompletedEventArgs)
        ' Each click creates its own WebClient, so it is disposed here once its single download
        ' finishes.
        DirectCast(sender, WebClient).Dispose()
        If e.Error IsNot Nothing Then
            MessageBox.Show(e.Error.Message)
        ElseIf e.Cancelled Then
            MessageBox.Show("Download cancelled")
        Else
            MessageBox.Show("Enjoy!!!...  Successfully Installed")
        End If
        Label1.Visible = False
        Button9.Enabled = True
        Button8.Enabled = True
        Cursor = Cursors.Default

        ' Explorer opens only after a successful, uncancelled download of a "Supports" row, which
        ' is when the button reads "Download".
        If Button9.Text = "Download" AndAlso e.Error Is Nothing AndAlso Not e.Cancelled Then
            Dim opendownload As String
            opendownload = My.Application.Info.DirectoryPath
            Dim declardownloadpath As String
            declardownloadpath = opendownload & "\Downloads"

            Process.Start("explorer.exe", declardownloadpath)

        End If
    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub StoreTBLDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles StoreTBLDataGridView.CellContentClick

    End Sub

    Private Sub StoreTBLDataGridView_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles StoreTBLDataGridView.CellEnter
        ' Entering any cell resets the preview to the first product picture.
        PictureBox1.Image = ProductPic1PictureBox.Image

        ' This uses the same category test as the download click, so the caption matches what the
        ' button will do.
        If StoreTBLDataGridView.CurrentRow.Cells(1).Value = "Supports" Then
            Button9.Text = "Download"
        Else
            Button9.Text = "Install"
        End If
    End Sub
End Class
