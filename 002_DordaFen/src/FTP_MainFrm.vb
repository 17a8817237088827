' Shows an FTP server as a tree in a draggable window and lets the user download, upload, delete
' and create folders. It can also write a chosen file's relative path into another form's grid.
' The root URL and credentials come from MdiMainFrm's text boxes. The root node's Tag holds that
' URL, and each child's Tag is its parent's path plus "/" plus its own name. Folders load lazily:
' LoadFTPSubItems lists one level through GetFTPListDetailed and gives each directory a
' "Loading..." placeholder, which BeforeExpand later swaps for the real listing. After an upload,
' delete or new folder, the affected node's children are cleared and listed again.
Imports System.Net
Imports System.IO

Namespace Global.DordaFen
Public Class FTP_MainFrm
    ''' <summary>
    ''' mousex and mousey hold the cursor's offset from the form's top-left corner, taken at
    ''' mouse-down, and are only used while drag is True.
    ''' </summary>
    Private drag As Boolean
    Private mousex As Integer
    Private mousey As Integer
    Private publicWebRoot As String
    ''' <summary>
    ''' Holds the full paths that LoadFTPSubItems last saw listed as directories. Clearing tree
    ''' nodes never empties it, so an entry stays until a later listing shows the same path as a
    ''' file.
    ''' </summary>
    Private ftpFolders As New HashSet(Of String)()
    ''' <summary>
    ''' These initializers run when the form instance is created, so they are snapshots of
    ''' MdiMainFrm's boxes, untrimmed. Later edits there are not seen by the methods that use these
    ''' fields.
    ''' </summary>
    Private ftpUser As String = MdiMainFrm.FTPUsernameTextBox.Text
    Private ftpPass As String = MdiMainFrm.FTPPasswordTextBox.Text
    Private ftpRoot As String = MdiMainFrm.FTPHostTextBox.Text
    ''' <summary>
    ''' Keeps the grab offset while moving: with the cursor at (500, 300) and an offset of (40, 10),
    ''' the form goes to Left 460, Top 290.
    ''' </summary>
    Private Sub MoveLbl_MouseMove(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseMove
        If drag Then
            Me.Top = Cursor.Position.Y - mousey
            Me.Left = Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub MoveLbl_MouseDown(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseDown
        drag = True
        mousex = Cursor.Position.X - Me.Left
        mousey = Cursor.Position.Y - Me.Top
    End Sub

    ''' <summary>
    ''' Repaints once the drag ends, because moves during the drag only change Top and Left.
    ''' </summary>
    Private Sub MoveLbl_MouseUp(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseUp
        drag = False
        Me.Refresh()
    End Sub

    ''' <summary>
    ''' Hiding rather than closing keeps this instance alive, so the tree, the link boxes and the
    ''' field snapshots stay for the next time it is shown.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Returns bare names from an NLST listing. It rereads and trims the credentials on every call
    ''' instead of using the snapshot fields. A blank path gives an empty list, and an error is
    ''' shown in a message, with whatever lines were already read returned.
    ''' </summary>
    Public Function GetFTPList(ftpPath As String) As List(Of String)
        Dim result As New List(Of String)()
        If String.IsNullOrWhiteSpace(ftpPath) Then
            Return result
        End If

        Dim _ftpUser As String = MdiMainFrm.FTPUsernameTextBox.Text.Trim()
        Dim _ftpPass As String = MdiMainFrm.FTPPasswordTextBox.Text.Trim()

        Try
            ' Each request uses passive mode, binary transfer and no keep-alive, so every call
            ' opens and closes its own control connection. The same settings repeat in the other
            ' request methods.
            Dim request As FtpWebRequest = DirectCast(WebRequest.Create(ftpPath), FtpWebRequest)
            request.Method = Net.WebRequestMethods.Ftp.ListDirectory
            request.Credentials = New NetworkCredential(_ftpUser, _ftpPass)
            request.UsePassive = True
            request.UseBinary = True
            request.KeepAlive = False

            Using response As FtpWebResponse = DirectCast(request.GetResponse(), FtpWebResponse)
                Using stream As IO.Stream = response.GetResponseStream()
                    Using reader As New IO.StreamReader(stream)
                        While Not reader.EndOfStream
                            result.Add(reader.ReadLine())
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            MessageBox.Show("FTP Error:" & vbCrLf & ex.Message)
        End Try

        Return result
    End Function

    ''' <summary>
    ''' The root level is loaded at once rather than through a placeholder, so the root can be
    ''' expanded straight away.
    ''' </summary>
    Private Sub LoadFTPRoot()
        FtpTreeView.Nodes.Clear()

        Dim rootNode As New TreeNode("Public FTP Folder")
        rootNode.Tag = ftpRoot
        FtpTreeView.Nodes.Add(rootNode)

        LoadFTPSubItems(rootNode)
        rootNode.Expand()
    End Sub

    ''' <summary>
    ''' The trailing "/" makes the URL name a directory, because child tags built by LoadFTPSubItems
    ''' never end with one. A Nothing path throws here, outside the Try. Errors are reported in a
    ''' message, and the lines read so far are returned.
    ''' </summary>
    Public Function GetFTPListDetailed(ftpPath As String) As List(Of String)
        Dim result As New List(Of String)()

        If Not ftpPath.EndsWith("/") Then ftpPath &= "/"

        Try
            Dim request As FtpWebRequest = DirectCast(WebRequest.Create(ftpPath), FtpWebRequest)
            request.Method = Net.WebRequestMethods.Ftp.ListDirectoryDetails ' ← TRẢ VỀ DẠNG LINUX CÓ "drwxr-xr-x"
            request.Credentials = New NetworkCredential(ftpUser, ftpPass)
            request.UsePassive = True
            request.UseBinary = True
            request.KeepAlive = False

            Using response As FtpWebResponse = DirectCast(request.GetResponse(), FtpWebResponse)
                Using stream As IO.Stream = response.GetResponseStream()
                    Using reader As New IO.StreamReader(stream)
                        While Not reader.EndOfStream
                            result.Add(reader.ReadLine())
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            MessageBox.Show("FTP Error: " & ex.Message)
        End Try

        Return result
    End Function
    ''' <summary>
    ''' Lines not matching either listing format count as files, so only a leading "d" or a
    ''' "&lt;DIR&gt;" token marks a folder.
    ''' </summary>
    Private Function IsDirectory(detailLine As String) As Boolean
        ' Dạng Linux: drwxr-xr-x
        If detailLine.ToLower().StartsWith("d") Then Return True

        ' Dạng Windows FTP: 03-04-2025  10:55AM   <DIR>   abc
        If detailLine.ToUpper().Contains("<DIR>") Then Return True

        Return False
    End Function
    ''' <summary>
    ''' The name is the rest of a LIST line after its fixed fields, so "drwxr-xr-x 2 u g 4096 Mar 4
    ''' 10:55 docs" yields "docs" and the tag becomes ftpPath &amp; "docs".
    ''' </summary>
    Private Sub LoadFTPSubItems(parentNode As TreeNode)
        ' The node's Tag must be set, since ToString is called on it directly.
        Dim ftpPath As String = parentNode.Tag.ToString()
        If Not ftpPath.EndsWith("/") Then ftpPath &= "/"

        Dim ftpItems = GetFTPListDetailed(ftpPath) ' ← dùng LIST thay vì NLST

        For Each itemDetail As String In ftpItems
            ' A line starting with a digit is taken as the Windows format, which has three fields
            ' (date, time, size or <DIR>) before the name. It is split into at most 4 parts. A
            ' Unix line has eight fields before the name, hence 9. The limit keeps names with
            ' spaces whole: "03-04-2025  10:55AM   <DIR>   my docs" ends in the part "my docs".
            Dim parts = itemDetail.Split(New Char() {" "c}, If(itemDetail.Length > 0 AndAlso Char.IsDigit(itemDetail(0)), 4, 9), StringSplitOptions.RemoveEmptyEntries)
            ' The last part is the rest of the line, and TrimStart removes any spaces still in
            ' front of the name.
            Dim name As String = parts(parts.Length - 1).TrimStart() ' ← phần tên nằm cuối cùng
            Dim fullPath As String = ftpPath & name

            Dim subNode As New TreeNode(name)
            subNode.Tag = fullPath

            If IsDirectory(itemDetail) Then
                ' The placeholder child gives the node an expand glyph without listing the folder
                ' yet. BeforeExpand recognises it by this exact text.
                subNode.Nodes.Add("Loading...") ' thêm giả lập nhằm hiện (+) để mở
                ' Delete reads this set to choose RemoveDirectory or DeleteFile for a path.
                ftpFolders.Add(fullPath)
            Else
                ftpFolders.Remove(fullPath)
            End If

            parentNode.Nodes.Add(subNode)
        Next
    End Sub
    ''' <summary>
    ''' Lists a folder only on its first expand, while its sole child is the placeholder. Later
    ''' expands reuse the loaded children until something clears and reloads them.
    ''' </summary>
    Private Sub FtpTreeView_BeforeExpand(sender As Object, e As TreeViewCancelEventArgs) Handles FtpTreeView.BeforeExpand
        Dim currentNode As TreeNode = e.Node

        If currentNode.Nodes.Count = 1 AndAlso currentNode.Nodes(0).Text = "Loading..." Then
            currentNode.Nodes.Clear()
            LoadFTPSubItems(currentNode)
        End If
    End Sub
    ''' <summary>
    ''' FileMode.Create replaces an existing local file of the same name. Failures are reported
    ''' by a message and the result is False.
    ''' </summary>
    Public Function DownloadFileFromFTP(ftpFilePath As String, localSavePath As String) As Boolean
        Try
            Dim request As FtpWebRequest = DirectCast(WebRequest.Create(ftpFilePath), FtpWebRequest)
            request.Method = Net.WebRequestMethods.Ftp.DownloadFile
            request.Credentials = New NetworkCredential(ftpUser, ftpPass)
            request.UseBinary = True
            request.UsePassive = True
            request.KeepAlive = False

            Using response As FtpWebResponse = DirectCast(request.GetResponse(), FtpWebResponse)
                Using stream As IO.Stream = response.GetResponseStream()
                    ' Streams the download straight into the file, so it is never held whole in
                    ' memory.
                    Using fileStream As New IO.FileStream(localSavePath, IO.FileMode.Create)
                        stream.CopyTo(fileStream)
                    End Using
                End Using
            End Using
            Return True

        Catch ex As Exception
            MessageBox.Show("Download Failed: " & ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Any node whose text has an extension counts as a file. A folder named with a dot would be
    ''' tried as a file, and a file without an extension is ignored. The file goes to a fixed local
    ''' folder, which is created if it is missing.
    ''' </summary>
    Private Sub FtpTreeView_NodeMouseDoubleClick(sender As Object, e As TreeNodeMouseClickEventArgs) Handles FtpTreeView.NodeMouseDoubleClick
        Dim ftpPath As String = e.Node.Tag.ToString()

        ' Đường dẫn lưu file sau khi tải về
        If IO.Path.HasExtension(e.Node.Text) Then ' Đảm bảo chỉ tải FILE, không tải folder
            Dim saveFolder As String = "C:\FTPDownloads\"
            If Not IO.Directory.Exists(saveFolder) Then IO.Directory.CreateDirectory(saveFolder)

            ' GetLocalSavePath returns Nothing for a name that would leave the save folder or is
            ' blank, and nothing is downloaded in that case.
            Dim localSavePath As String = GetLocalSavePath(saveFolder, e.Node.Text)
            If localSavePath Is Nothing Then
                MessageBox.Show("Invalid file name: " & e.Node.Text)
                Exit Sub
            End If
            ' DownloadFileFromFTP has already shown its own failure message, so this only stops.
            If Not DownloadFileFromFTP(ftpPath, localSavePath) Then Exit Sub

            MessageBox.Show("✅ Downloaded Successfully!" & vbCrLf & localSavePath)
        End If
    End Sub
    ''' <summary>
    ''' Listing errors are caught and shown inside GetFTPListDetailed, so this catch only sees other
    ''' exceptions raised while building the tree.
    ''' </summary>
    Private Sub FTP_MainFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            publicWebRoot = MdiMainFrm.BaseFolderTextBox.Text.Trim()
            LoadFTPRoot()
        Catch ex As Exception
            MessageBox.Show("FTP Connection Failed: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' For a file, the prefix ftpRoot is removed and leading slashes are trimmed. A tag equal to
    ''' ftpRoot followed by "/docs/a.pdf" gives "docs/a.pdf", and FullLinkTxt becomes the untrimmed
    ''' base folder text plus that path. A folder clears only DowloadLinkTxt, so FullLinkTxt keeps
    ''' its last value.
    ''' </summary>
    Private Sub FtpTreeView_NodeMouseClick(sender As Object, e As TreeNodeMouseClickEventArgs) Handles FtpTreeView.NodeMouseClick
        If e.Node Is Nothing Then Exit Sub

        If IO.Path.HasExtension(e.Node.Text) Then        ' file
            Dim fullFtpPath As String = e.Node.Tag.ToString()
            If Not fullFtpPath.StartsWith(ftpRoot) Then
                ' KHÔNG thuộc root mong muốn → không gán
                DowloadLinkTxt.Text = ""
                Exit Sub
            End If
            ' Lấy phần đường dẫn bên trong root, bỏ prefix FTP
            Dim relativePath As String = fullFtpPath.Substring(ftpRoot.Length)
            relativePath = relativePath.TrimStart("/"c)
            DowloadLinkTxt.Text = relativePath
            FullLinkTxt.Text = MdiMainFrm.BaseFolderTextBox.Text + relativePath
        Else                                             ' folder
            DowloadLinkTxt.Text = ""                    ' clear link trong TextBox
        End If
    End Sub
    ''' <summary>
    ''' Uses the same extension test as double-click to tell files from folders. The user chooses
    ''' the target folder each time.
    ''' </summary>
    Private Sub DownloadBtn_Click(sender As Object, e As EventArgs) Handles DownloadBtn.Click
        ' Kiểm tra người dùng đã chọn file chưa
        If FtpTreeView.SelectedNode Is Nothing Then
            MessageBox.Show("Please select a file to download.", "Download", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        Dim selectedNode As TreeNode = FtpTreeView.SelectedNode

        ' Chỉ cho phép download file, không cho download thư mục
        If Not IO.Path.HasExtension(selectedNode.Text) Then
            MessageBox.Show("Please select a file, not a folder.", "Download", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        Dim ftpFilePath As String = selectedNode.Tag.ToString()

        ' Dialog chọn thư mục lưu file
        Using folderDialog As New FolderBrowserDialog()
            folderDialog.Description = "Select folder to save downloaded file"
            folderDialog.ShowNewFolderButton = True

            If folderDialog.ShowDialog() = DialogResult.OK Then
                Dim savePath As String = GetLocalSavePath(folderDialog.SelectedPath, selectedNode.Text)
                If savePath Is Nothing Then
                    MessageBox.Show("Invalid file name: " & selectedNode.Text, "Download", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Exit Sub
                End If

                ' Gọi tải file
                If Not DownloadFileFromFTP(ftpFilePath, savePath) Then Exit Sub

                MessageBox.Show("✅ Download completed!" & vbCrLf & savePath,
                                "FTP Download", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Using
    End Sub
    ''' <summary>
    ''' Keeps only the last segment of fileName, joins it to the folder's full path (which ends in a
    ''' separator), and resolves the result again. A target outside that folder, or equal to it,
    ''' gives Nothing. With the folder D:\Out, "a.pdf" gives D:\Out\a.pdf, but ".." resolves to D:\
    ''' and is rejected. The comparison ignores case.
    ''' </summary>
    Private Function GetLocalSavePath(folder As String, fileName As String) As String
        Dim baseFull As String = IO.Path.GetFullPath(folder)
        If Not baseFull.EndsWith(IO.Path.DirectorySeparatorChar.ToString()) Then baseFull &= IO.Path.DirectorySeparatorChar
        Dim namePart As String = IO.Path.GetFileName(fileName)
        If String.IsNullOrWhiteSpace(namePart) Then Return Nothing
        Dim target As String = IO.Path.GetFullPath(IO.Path.Combine(baseFull, namePart))
        If Not target.StartsWith(baseFull, StringComparison.OrdinalIgnoreCase) OrElse target.Length = baseFull.Length Then Return Nothing
        Return target
    End Function
    ''' <summary>
    ''' The response is opened only so the command runs on the server. Any exception is shown in a
    ''' message and returns False.
    ''' </summary>
    Public Function DeleteFromFTP(ftpPath As String, isDirectory As Boolean) As Boolean
        Try
            Dim request As FtpWebRequest = DirectCast(WebRequest.Create(ftpPath), FtpWebRequest)

            If isDirectory Then
                request.Method = WebRequestMethods.Ftp.RemoveDirectory
            Else
                request.Method = WebRequestMethods.Ftp.DeleteFile
            End If

            request.Credentials = New NetworkCredential(ftpUser, ftpPass)
            request.UsePassive = True
            request.UseBinary = True
            request.KeepAlive = False

            Using response As FtpWebResponse = DirectCast(request.GetResponse(), FtpWebResponse)
                ' delete success
            End Using
            Return True

        Catch ex As Exception
            MessageBox.Show("❌ Delete Failed:" & vbCrLf & ex.Message)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' The root is protected by its having no parent. Whether the path is a folder comes from
    ''' ftpFolders, not from the node's text.
    ''' </summary>
    Private Sub DeleteBtn_Click(sender As Object, e As EventArgs) Handles DeleteBtn.Click
        If FtpTreeView.SelectedNode Is Nothing Then
            MessageBox.Show("Please select a file or folder to delete.", "Delete", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        Dim selectedNode As TreeNode = FtpTreeView.SelectedNode

        If selectedNode.Parent Is Nothing Then
            MessageBox.Show("Root folder cannot be deleted.", "Delete", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        Dim ftpPath As String = selectedNode.Tag.ToString()

        Dim isFolder As Boolean = ftpFolders.Contains(ftpPath)

        ' Confirm dialog
        Dim result = MessageBox.Show("Are you sure you want to delete:" & vbCrLf & selectedNode.Text,
                                     "Confirm Delete", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If result <> DialogResult.Yes Then Exit Sub

        ' Gọi xóa
        Dim deleted As Boolean = DeleteFromFTP(ftpPath, isFolder)

        ' Load lại node cha
        Dim parentNode As TreeNode = selectedNode.Parent
        ' Reloads the parent whether or not the delete succeeded, so the tree shows what the
        ' server now lists. Deleted paths that were folders stay in ftpFolders.
        parentNode.Nodes.Clear()
        LoadFTPSubItems(parentNode)
        parentNode.Expand()

        If deleted Then MessageBox.Show("✅ Deleted successfully!", "FTP Delete", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    ''' <summary>
    ''' Works only while MainTransaction2 is visible, and needs its grid to have a current row. The
    ''' link text goes into one fixed column, the current cell moves to another fixed column, and
    ''' GenerateImageRow runs after this form hides.
    ''' </summary>
    Private Sub SelectBtn_Click(sender As Object, e As EventArgs) Handles SelectBtn.Click
        If MainTransaction2.Visible = True Then
            MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(129).Value = DowloadLinkTxt.Text
            MainTransaction2.TransactionsTBLDataGridView.Focus()
            MainTransaction2.TransactionsTBLDataGridView.CurrentCell = MainTransaction2.TransactionsTBLDataGridView.CurrentRow.Cells(28)
            Me.Hide()
            MainTransaction2.GenerateImageRow()
        End If
    End Sub
    ''' <summary>
    ''' A SIZE request that succeeds means the path exists. Any WebException, not only a missing
    ''' file, gives False, and other exceptions reach the caller.
    ''' </summary>
    Private Function FtpFileExists(ftpFilePath As String) As Boolean
        Try
            Dim request As FtpWebRequest = DirectCast(WebRequest.Create(ftpFilePath), FtpWebRequest)
            request.Method = WebRequestMethods.Ftp.GetFileSize
            request.Credentials = New NetworkCredential(ftpUser, ftpPass)
            request.UsePassive = True
            request.UseBinary = True

            Using response As FtpWebResponse = DirectCast(request.GetResponse(), FtpWebResponse)
                Return True ' FILE TỒN TẠI
            End Using

        Catch ex As WebException
            Return False ' FILE KHÔNG TỒN TẠI
        End Try
    End Function
    ''' <summary>
    ''' Asks for a name, starting from the local file name. A blank name or Cancel ends the method
    ''' with no upload. Refusing to overwrite an existing file asks again, showing the last name
    ''' typed.
    ''' </summary>
    Public Sub UploadFileToFTP(localFilePath As String, ftpTargetPath As String)
        Try
            If Not ftpTargetPath.EndsWith("/") Then ftpTargetPath &= "/"

            Dim newFileName As String = IO.Path.GetFileName(localFilePath)
            ' Ask for new file name
            Dim inputName As String = newFileName
            Dim ftpFilePath As String = ""

            Do
                inputName = InputBox("Enter file name:", "File Name", inputName)

                ' Nếu user bấm Cancel
                If String.IsNullOrWhiteSpace(inputName) Then Exit Sub

                ftpFilePath = ftpTargetPath & inputName

                ' Check if file exists
                If FtpFileExists(ftpFilePath) Then
                    Dim result = MessageBox.Show("File already exists." & vbCrLf &
                                                 "Do you want to overwrite it?",
                                                 "File Exists", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
                    If result = DialogResult.Yes Then
                        Exit Do ' allow overwrite
                    Else
                        Continue Do ' user chooses not to overwrite → ask for another name
                    End If
                Else
                    Exit Do ' file not exists → ok
                End If
            Loop

            ' Prepare FTP request
            Dim request As FtpWebRequest = DirectCast(WebRequest.Create(ftpFilePath), FtpWebRequest)
            request.Method = WebRequestMethods.Ftp.UploadFile
            request.Credentials = New NetworkCredential(ftpUser, ftpPass)
            request.UseBinary = True
            request.UsePassive = True
            request.KeepAlive = False

            ' The whole file is read into memory so ContentLength can be set before the bytes are
            ' written.
            Dim fileBytes = IO.File.ReadAllBytes(localFilePath)
            request.ContentLength = fileBytes.Length

            Using requestStream = request.GetRequestStream()
                requestStream.Write(fileBytes, 0, fileBytes.Length)
            End Using

            ' Fetching the response after the request stream closes completes the upload and
            ' raises any error from the server.
            Using response As FtpWebResponse = DirectCast(request.GetResponse(), FtpWebResponse)
                ' upload success
            End Using

            ' Display link in textbox
            Dim relativePath As String = ""
            ' A target not under ftpRoot leaves the relative path empty, so the link boxes get an
            ' empty path and only the base folder text.
            If ftpFilePath.StartsWith(ftpRoot) Then
                relativePath = ftpFilePath.Substring(ftpRoot.Length)
            End If
            relativePath = relativePath.TrimStart("/"c)

            DowloadLinkTxt.Text = relativePath
            FullLinkTxt.Text = MdiMainFrm.BaseFolderTextBox.Text + relativePath

            MessageBox.Show("✅ Upload Successful!" & vbCrLf & relativePath)

        Catch ex As Exception
            MessageBox.Show("❌ Upload Failed: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Reloads the selected node after UploadFileToFTP returns, whether the upload succeeded,
    ''' failed or was cancelled, since that method returns no result.
    ''' </summary>
    Private Sub BtnUpload_Click(sender As Object, e As EventArgs) Handles BtnUpload.Click
        If FtpTreeView.SelectedNode Is Nothing Then
            MessageBox.Show("Please select a folder on FTP first.")
            Exit Sub
        End If

        Using ofd As New OpenFileDialog()
            ofd.Title = "Select file to upload"
            ofd.Multiselect = False

            If ofd.ShowDialog() = DialogResult.OK Then
                Dim ftpTargetFolder As String = FtpTreeView.SelectedNode.Tag.ToString()
                UploadFileToFTP(ofd.FileName, ftpTargetFolder)

                ' Reload folder
                FtpTreeView.SelectedNode.Nodes.Clear()
                LoadFTPSubItems(FtpTreeView.SelectedNode)
                FtpTreeView.SelectedNode.Expand()
            End If
        End Using
    End Sub

    ''' <summary>
    ''' Stretches RectangleShape2 over the whole form each time it is activated.
    ''' </summary>
    Private Sub FTP_MainFrm_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0

    End Sub

    ''' <summary>
    ''' MKD on the parent path plus the typed name. A blank name or Cancel returns without sending a
    ''' request, and errors are only shown in a message.
    ''' </summary>
    Public Sub CreateNewFolderFTP(parentFtpPath As String)
        Try
            If Not parentFtpPath.EndsWith("/") Then parentFtpPath &= "/"

            Dim folderName As String = InputBox("Enter new folder name:", "Create Folder", "")
            If String.IsNullOrWhiteSpace(folderName) Then Exit Sub

            Dim fullFolderPath As String = parentFtpPath & folderName

            Dim request As FtpWebRequest = DirectCast(WebRequest.Create(fullFolderPath), FtpWebRequest)
            request.Method = WebRequestMethods.Ftp.MakeDirectory
            request.Credentials = New NetworkCredential(ftpUser, ftpPass)
            request.UsePassive = True
            request.UseBinary = True
            request.KeepAlive = False

            Using response As FtpWebResponse = DirectCast(request.GetResponse(), FtpWebResponse)
                ' folder create success
            End Using

            MessageBox.Show("✅ Folder Created Successfully: " & folderName)
        Catch ex As Exception
            MessageBox.Show("❌ Folder Create Failed:" & vbCrLf & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' The selected node's Tag is the parent path, and that node is reloaded afterwards whatever
    ''' the outcome.
    ''' </summary>
    Private Sub BtnNewFolder_Click(sender As Object, e As EventArgs) Handles BtnNewFolder.Click
        If FtpTreeView.SelectedNode Is Nothing Then
            MessageBox.Show("Please select a folder first.")
            Exit Sub
        End If

        Dim parentFtpFolder As String = FtpTreeView.SelectedNode.Tag.ToString()

        CreateNewFolderFTP(parentFtpFolder)

        ' Reload folder
        FtpTreeView.SelectedNode.Nodes.Clear()
        LoadFTPSubItems(FtpTreeView.SelectedNode)
        FtpTreeView.SelectedNode.Expand()
    End Sub

End Class
End Namespace
