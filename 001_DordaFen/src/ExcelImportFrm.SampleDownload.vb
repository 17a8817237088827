' Lets the user download a sample item-import workbook and checks a permission flag once on a
' timer tick. The link handler checks connectivity with a ping, shows a wait cursor, and starts an
' asynchronous download into a Downloads folder beside the application. The completion handler
' then detaches itself, disposes the client, restores the cursor and reports the result.
Imports System.ComponentModel
Imports System.Data.Common
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.IO
Imports System.Net
Imports System.Threading

Partial Public Class ExcelImportFrm
    Inherits Form

    Private Sub PermissionTimer_Tick(sender As Object, e As EventArgs) Handles PermissionTimer.Tick
        If newpermission.Text = "Block" Then
            PermissionTimer.Enabled = False
            MsgBox("User permission denied.")
            Me.Close()
        End If
        ' The timer is switched off after its first tick either way, so the permission check runs
        ' only once.
        If PermissionTimer.Enabled Then
            PermissionTimer.Enabled = False
        End If
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Try
            ' Sets the protocol for the whole process before the request is made.
            ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12
            Dim ipaddress As String
            ipaddress = "www.google.com"
            ' A failed ping ends the click before the cursor changes or any folder is created.
            If My.Computer.Network.Ping(ipaddress) = False Then
                MsgBox("Computer not connected to the internet.")
                Exit Sub
            End If
            Cursor = Cursors.WaitCursor

            Dim basePath = Path.Combine(My.Application.Info.DirectoryPath, "Downloads")
            If Not Directory.Exists(basePath) Then
                Directory.CreateDirectory(basePath)
            End If
            ' Local path where the file will be saved
            Dim localFilePath As String = Path.Combine(basePath, "SampleExcelForItemImport.xlsx")

            ' Remote file URL
            Dim remoteFileUrl As New Uri("https://downloads.example/supports/SampleExcelForItemImport.xlsx")

            ' Initialize WebClient and configure headers
            webclient = New WebClient()
            ' The headers are added to each new client, since every click creates a fresh
            ' WebClient.
            webclient.Headers.Add("User-Agent", "Mozilla/5.0")
            webclient.Headers.Add("Accept", "*/*")
            webclient.Headers.Add("Accept-Language", "en-US")

            ' Subscribe to the DownloadFileCompleted event
            AddHandler webclient.DownloadFileCompleted, AddressOf webclient_DownloadFileCompleted

            ' Start the async download
            webclient.DownloadFileAsync(remoteFileUrl, localFilePath)
        Catch ex As Exception

            ' The completion handler never runs if the start throws, so the cursor must be reset
            ' here.
            Cursor = Cursors.Default
            MsgBox("Error: " & ex.Message)

        End Try


    End Sub
    Private Sub webclient_DownloadFileCompleted(sender As Object, e As System.ComponentModel.AsyncCompletedEventArgs)
        Dim finishedClient = DirectCast(sender, WebClient)
        ' Unhooking and disposing here releases the client that this click created.
        RemoveHandler finishedClient.DownloadFileCompleted, AddressOf webclient_DownloadFileCompleted
        finishedClient.Dispose()
        Cursor = Cursors.Default
        ' This path must match the folder built in the click handler, or Explorer opens the wrong
        ' place.
        Dim basePath = Path.Combine(My.Application.Info.DirectoryPath, "Downloads")
        If e.Error IsNot Nothing Then
            MsgBox("Download failed: " & e.Error.Message)
        ElseIf e.Cancelled Then
            MsgBox("Download cancelled.")
        Else
            MsgBox("Download completed successfully.")
            ' Open the download folder in File Explorer
            Process.Start("explorer.exe", basePath)
        End If
    End Sub


End Class
