' Lets the user choose where the program's database lives, stores that choice and builds the SQL
' Server connection string for it. The shared state is the connection type text in ConTypeText.
' Button8 and ReconnectCloudBtn write it to ConType.dll in the application folder and then call
' RestartBtn_Click. LinkLabel2 maps the stored text back to a radio button. UpdStatBtn and
' LinkLabel3 each turn it into a connection string in DTConText; the first adds a status column to
' DBverTBL and the second opens the UpdateDB dialog.
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports System.Security.Cryptography
Imports System.IO


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        ' An empty database name stops the save before any file is touched, even though the name
        ' is only written to disk for the Connect option.
        If DbNameTxt.Text = "" Then
            MsgBox("Please fill Database Name")
            Exit Sub
        End If

        ' Each option is tested with its own If rather than ElseIf. Every checked option stores
        ' its label and hands over to RestartBtn_Click.
        If Cloud1.Checked = True Then
            ConTypeText.Text = "DordaFen Cloud"
            Dim appPath As String = My.Application.Info.DirectoryPath
            Dim filePath As String = appPath & "\ConType.dll"

            Dim delFile As String = filePath
            ' The old file must be deleted first because the writer below opens in append mode;
            ' without the delete, each save would add another line instead of replacing the stored
            ' type.
            If System.IO.File.Exists(delFile) = True Then
                System.IO.File.Delete(delFile)
            End If


            Dim FILE_NAME3 As String = filePath
            ' Append mode creates the file when it is missing, so after the delete the file holds
            ' exactly one line: the label followed by a newline.
            Dim objWriter3 As System.IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(FILE_NAME3, True)
            objWriter3.WriteLine(ConTypeText.Text)
            objWriter3.Close()
            ' Passes the same sender and event args on to RestartBtn_Click, only after the writer
            ' is closed so the type file is complete on disk.
            RestartBtn_Click(sender, e)
        End If

        ' The same write sequence with another label. Each label must match the strings tested in
        ' LinkLabel2_LinkClicked, UpdStatBtn_Click and LinkLabel3_LinkClicked character for
        ' character, or that option is not recognised.
        If Cloud2.Checked = True Then
            ConTypeText.Text = "DordaFen Cloud 2"
            Dim appPath As String = My.Application.Info.DirectoryPath
            Dim filePath As String = appPath & "\ConType.dll"
            Dim delFile As String = filePath

            If System.IO.File.Exists(delFile) = True Then
                System.IO.File.Delete(delFile)
            End If

            Dim FILE_NAME3 As String = filePath
            Dim objWriter3 As System.IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(FILE_NAME3, True)
            objWriter3.WriteLine(ConTypeText.Text)
            objWriter3.Close()
            RestartBtn_Click(sender, e)
        End If

        If Cloud3.Checked = True Then
            ConTypeText.Text = "DordaFen Cloud 3"
            Dim appPath As String = My.Application.Info.DirectoryPath
            Dim filePath As String = appPath & "\ConType.dll"
            Dim delFile As String = filePath

            If System.IO.File.Exists(delFile) = True Then
                System.IO.File.Delete(delFile)
            End If

            Dim FILE_NAME3 As String = filePath
            Dim objWriter3 As System.IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(FILE_NAME3, True)
            objWriter3.WriteLine(ConTypeText.Text)
            objWriter3.Close()
            RestartBtn_Click(sender, e)
        End If

        If Cloud4.Checked = True Then
            ConTypeText.Text = "DordaFen Cloud 4"
            Dim appPath As String = My.Application.Info.DirectoryPath
            Dim filePath As String = appPath & "\ConType.dll"
            Dim delFile As String = filePath

            If System.IO.File.Exists(delFile) = True Then
                System.IO.File.Delete(delFile)
            End If

            Dim FILE_NAME3 As String = filePath
            Dim objWriter3 As System.IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(FILE_NAME3, True)
            objWriter3.WriteLine(ConTypeText.Text)
            objWriter3.Close()
            RestartBtn_Click(sender, e)
        End If

        If Cloud5.Checked = True Then
            ' The Connect option does more than the other four: it also calls LoadCloud5IP and
            ' stores the database name before restarting.
            ConTypeText.Text = "DordaFen Cloud Connect"
            Dim appPath As String = My.Application.Info.DirectoryPath
            Dim filePath As String = appPath & "\ConType.dll"
            Dim delFile As String = filePath

            If System.IO.File.Exists(delFile) = True Then
                System.IO.File.Delete(delFile)
            End If

            Dim FILE_NAME3 As String = filePath
            Dim objWriter3 As System.IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(FILE_NAME3, True)
            objWriter3.WriteLine(ConTypeText.Text)
            objWriter3.Close()

            ' LoadCloud5IP runs after the type file is written and before Company.dll and the
            ' restart.
            LoadCloud5IP()

            ' Any failure writing Company.dll is swallowed and the restart still happens, which
            ' can leave a new type beside an old database name.
            Try
                Dim filePath2 As String = System.IO.Path.Combine(My.Application.Info.DirectoryPath, "Company.dll")
                ' WriteAllText replaces the whole file, so no delete step is needed here, unlike
                ' ConType.dll.
                System.IO.File.WriteAllText(filePath2, DbNameTxt.Text)
            Catch ex As Exception

            End Try
            RestartBtn_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' Shows the settings panel at a fixed size and preselects the radio button that matches the
    ''' stored connection type.
    ''' </summary>
    Private Sub LinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        GroupBox4.Visible = True
        GroupBox4.Width = 869
        GroupBox4.Height = 445

        ' An empty type is treated as SQL Server, the same default used when the connection
        ' strings are built. A text that matches none of the labels leaves every radio button
        ' unchanged.
        If ConTypeText.Text = "" Then
            SqlServerDBRadio.Checked = True
        End If

        If ConTypeText.Text = "SQLServer" Then
            SqlServerDBRadio.Checked = True
        End If

        If ConTypeText.Text = "LocalDB" Then
            LocalDBRadio.Checked = True
        End If

        If ConTypeText.Text = "DordaFen Cloud" Then
            Cloud1.Checked = True
        End If

        If ConTypeText.Text = "DordaFen Cloud 2" Then
            Cloud2.Checked = True
        End If

        If ConTypeText.Text = "DordaFen Cloud 3" Then
            Cloud3.Checked = True
        End If

        If ConTypeText.Text = "DordaFen Cloud 4" Then
            Cloud4.Checked = True
        End If

        If ConTypeText.Text = "DordaFen Cloud Connect" Then
            Cloud5.Checked = True
        End If

    End Sub


    ''' <summary>
    ''' Builds DTConText from the current type, then tries to add the DBUpdStatus column to
    ''' DBverTBL. If the type matches no label, DTConText keeps its previous value.
    ''' </summary>
    Private Sub UpdStatBtn_Click(sender As Object, e As EventArgs) Handles UpdStatBtn.Click


        ' Example: server "srv", database "Shop", user "u1" and password "pw" give "Data
        ' Source=srv;Initial Catalog=Shop;Persist Security Info=True;User ID=u1;Password=pw".
        If ConTypeText.Text = "" Then
            DTConText.Text = "Data Source=" & cmbServers.Text & ";Initial Catalog=" & cmbDatabases.Text & ";Persist Security Info=True;User ID=" & txtUserName.Text & ";Password=" & txtPassword.Text
        End If

        If ConTypeText.Text = "SQLServer" Then
            DTConText.Text = "Data Source=" & cmbServers.Text & ";Initial Catalog=" & cmbDatabases.Text & ";Persist Security Info=True;User ID=" & txtUserName.Text & ";Password=" & txtPassword.Text
        End If

        ' DataPath is joined directly to the database name, so it must end with a path separator:
        ' "C:\Data\" and "Shop" give AttachDbFilename=C:\Data\Shop.mdf.
        If ConTypeText.Text = "LocalDB" Then
            DTConText.Text = "Data Source=(LocalDB)\MSSQLLocalDB;AttachDbFilename=" & DataPath.Text & cmbDatabases.Text & ".mdf" & ";Integrated Security=True;Connect Timeout=30"
        End If

        ' Each cloud option reads its own ip, login and pass fields but shares the database combo
        ' with the other types.
        If ConTypeText.Text = "DordaFen Cloud" Then
            DTConText.Text = "Data Source=" & cloudip.Text & ";Initial Catalog=" & cmbDatabases.Text & ";Persist Security Info=True;User ID=" & cloudlogin.Text & ";Password=" & cloudpass.Text
        End If

        If ConTypeText.Text = "DordaFen Cloud 2" Then
            DTConText.Text = "Data Source=" & cloud2ip.Text & ";Initial Catalog=" & cmbDatabases.Text & ";Persist Security Info=True;User ID=" & cloud2login.Text & ";Password=" & cloud2pass.Text
        End If

        If ConTypeText.Text = "DordaFen Cloud 3" Then
            DTConText.Text = "Data Source=" & cloud3ip.Text & ";Initial Catalog=" & cmbDatabases.Text & ";Persist Security Info=True;User ID=" & cloud3login.Text & ";Password=" & cloud3pass.Text
        End If

        If ConTypeText.Text = "DordaFen Cloud 4" Then
            DTConText.Text = "Data Source=" & cloud4ip.Text & ";Initial Catalog=" & cmbDatabases.Text & ";Persist Security Info=True;User ID=" & cloud4login.Text & ";Password=" & cloud4pass.Text
        End If

        If ConTypeText.Text = "DordaFen Cloud Connect" Then
            DTConText.Text = "Data Source=" & cloud5ip.Text & ";Initial Catalog=" & cmbDatabases.Text & ";Persist Security Info=True;User ID=" & cloud5login.Text & ";Password=" & cloud5pass.Text
        End If

        ' Any error jumps to L0 and skips the remaining steps without a message. This includes the
        ' error raised when DBverTBL already has the column; a failure to connect is reported by
        ' LoginBtn_Click, which calls this first. L0 closes a connection left open.
        On Error GoTo L0

        ' Persist Security Info is appended here even though the SQL Server and cloud strings
        ' already contain it; the LocalDB string gains it only here.
        con342.ConnectionString = DTConText.Text & ";Persist Security Info=True"
        con342.Open()
        cmd342.Connection = con342
        ' Adding the column succeeds only once per database. Later calls raise an error because
        ' the column exists, and On Error sends that error to L0.
        cmd342.CommandText = "ALTER TABLE DBverTBL ADD DBUpdStatus varchar(50)"
        cmd342.ExecuteNonQuery()
        con342.Close()

L0:
        ' The state is checked because the error can come either before or after Open succeeds.
        If con342.State = System.Data.ConnectionState.Open Then
            con342.Close()
        End If

    End Sub


    ''' <summary>
    ''' Repeats the mapping in UpdStatBtn_Click line for line, so a new type or a changed format has
    ''' to be added in both places.
    ''' </summary>
    Private Sub LinkLabel3_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked

        If ConTypeText.Text = "" Then
            DTConText.Text = "Data Source=" & cmbServers.Text & ";Initial Catalog=" & cmbDatabases.Text & ";Persist Security Info=True;User ID=" & txtUserName.Text & ";Password=" & txtPassword.Text
        End If

        If ConTypeText.Text = "SQLServer" Then
            DTConText.Text = "Data Source=" & cmbServers.Text & ";Initial Catalog=" & cmbDatabases.Text & ";Persist Security Info=True;User ID=" & txtUserName.Text & ";Password=" & txtPassword.Text
        End If

        If ConTypeText.Text = "LocalDB" Then
            DTConText.Text = "Data Source=(LocalDB)\MSSQLLocalDB;AttachDbFilename=" & DataPath.Text & cmbDatabases.Text & ".mdf" & ";Integrated Security=True;Connect Timeout=30"
        End If

        If ConTypeText.Text = "DordaFen Cloud" Then
            DTConText.Text = "Data Source=" & cloudip.Text & ";Initial Catalog=" & cmbDatabases.Text & ";Persist Security Info=True;User ID=" & cloudlogin.Text & ";Password=" & cloudpass.Text
        End If

        If ConTypeText.Text = "DordaFen Cloud 2" Then
            DTConText.Text = "Data Source=" & cloud2ip.Text & ";Initial Catalog=" & cmbDatabases.Text & ";Persist Security Info=True;User ID=" & cloud2login.Text & ";Password=" & cloud2pass.Text
        End If

        If ConTypeText.Text = "DordaFen Cloud 3" Then
            DTConText.Text = "Data Source=" & cloud3ip.Text & ";Initial Catalog=" & cmbDatabases.Text & ";Persist Security Info=True;User ID=" & cloud3login.Text & ";Password=" & cloud3pass.Text
        End If

        If ConTypeText.Text = "DordaFen Cloud 4" Then
            DTConText.Text = "Data Source=" & cloud4ip.Text & ";Initial Catalog=" & cmbDatabases.Text & ";Persist Security Info=True;User ID=" & cloud4login.Text & ";Password=" & cloud4pass.Text
        End If

        If ConTypeText.Text = "DordaFen Cloud Connect" Then
            DTConText.Text = "Data Source=" & cloud5ip.Text & ";Initial Catalog=" & cmbDatabases.Text & ";Persist Security Info=True;User ID=" & cloud5login.Text & ";Password=" & cloud5pass.Text
        End If

        ' ShowDialog is modal, so this handler returns only after UpdateDB is closed.
        UpdateDB.ShowDialog()
    End Sub


    Private Sub ReconnectCloudBtn_Click(sender As Object, e As EventArgs) Handles ReconnectCloudBtn.Click
        ' Any of the five cloud types is switched to the Connect type. Every other type gets a
        ' message, and no file is written.
        If ConTypeText.Text = "DordaFen Cloud" Or ConTypeText.Text = "DordaFen Cloud 2" Or ConTypeText.Text = "DordaFen Cloud 3" Or ConTypeText.Text = "DordaFen Cloud 4" Or ConTypeText.Text = "DordaFen Cloud Connect" Then
            ' The database name is taken from the combo, so Company.dll receives the database
            ' currently selected rather than whatever was typed earlier.
            DbNameTxt.Text = cmbDatabases.Text
            ConTypeText.Text = "DordaFen Cloud Connect"

            Dim appPath As String = My.Application.Info.DirectoryPath
            Dim filePath As String = appPath & "\ConType.dll"
            Dim delFile As String = filePath

            If System.IO.File.Exists(delFile) = True Then
                System.IO.File.Delete(delFile)
            End If

            Dim FILE_NAME3 As String = filePath
            Dim objWriter3 As System.IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(FILE_NAME3, True)
            objWriter3.WriteLine(ConTypeText.Text)
            objWriter3.Close()

            ' The same order as in Button8_Click: type file, then LoadCloud5IP, then Company.dll,
            ' then the restart.
            LoadCloud5IP()

            Try
                Dim filePath2 As String = System.IO.Path.Combine(My.Application.Info.DirectoryPath, "Company.dll")
                System.IO.File.WriteAllText(filePath2, DbNameTxt.Text)
            Catch ex As Exception

            End Try
            RestartBtn_Click(sender, e)
        Else
            MsgBox("Cloud users only.")
        End If
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base class dispose run even if disposing the designer
        ' components throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
