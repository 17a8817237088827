'Start-up logic of Form1 (the hidden main form that holds DTConText for the whole session) and
'the handlers of its controls that no source holds.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LoadDllBtn_Click(sender, e)
        For Each cloudlbl As Label In {cloudip, cloudlogin, cloudpass, cloud2ip, cloud2login, cloud2pass, cloud3ip, cloud3login, cloud3pass, cloud4ip, cloud4login, cloud4pass}
            CloudSetting(cloudlbl)
        Next
    End Sub

    ' Login runs once the form is up, so that it can hide this form. (Not BeginInvoke from Load: the
    ' framework pumps messages in Load while the splash shows, so Hide would run before the Show.)
    Private Sub Form1_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        LoginBtn_Click(sender, e)
    End Sub

    ''' <summary>
    ''' First line of a setting file beside the exe, or "" when it does not exist.
    ''' </summary>
    Private Function ReadDll(fileName As String) As String
        Dim filePath As String = My.Application.Info.DirectoryPath & "\" & fileName
        If System.IO.File.Exists(filePath) = False Then Return ""
        Dim objReader As System.IO.StreamReader = My.Computer.FileSystem.OpenTextFileReader(filePath)
        Dim line As String = objReader.ReadLine
        objReader.Close()
        If line Is Nothing Then Return ""
        Return line
    End Function

    ''' <summary>
    ''' A cloud server label takes its value from the application settings (appSettings key =
    ''' the label's name); without one the designer's placeholder stays.
    ''' </summary>
    Private Sub CloudSetting(cloudlbl As Label)
        Dim value As String = System.Configuration.ConfigurationManager.AppSettings(cloudlbl.Name)
        If value IsNot Nothing Then cloudlbl.Text = value
    End Sub

    Private Sub LoadCloud5IP()
        CloudSetting(cloud5ip)
        CloudSetting(cloud5login)
        CloudSetting(cloud5pass)
    End Sub

    ''' <summary>
    ''' Reads the connection settings: ConType.dll (type), Company.dll (database), ServerName.dll
    ''' (server), DBLocation.dll (LocalDB folder); user and password default to those of the
    ''' DordaFenDBConnectionString setting.
    ''' </summary>
    Private Sub LoadDllBtn_Click(sender As Object, e As EventArgs) Handles LoadDllBtn.Click
        ConTypeText.Text = ReadDll("ConType.dll")
        cmbDatabases.Text = ReadDll("Company.dll")
        DbNameTxt.Text = cmbDatabases.Text
        cmbServers.Text = ReadDll("ServerName.dll")
        DataPath.Text = ReadDll("DBLocation.dll")
        Dim defcon As New SqlClient.SqlConnectionStringBuilder(My.Settings.DordaFenDBConnectionString)
        txtUserName.Text = defcon.UserID
        txtPassword.Text = defcon.Password
        If ConTypeText.Text = "DordaFen Cloud Connect" Then
            LoadCloud5IP()
        End If
    End Sub

    ''' <summary>
    ''' Builds DTConText for the saved type, checks the database version and opens Login02. This
    ''' form stays hidden: it holds DTConText for the whole session.
    ''' </summary>
    Private Sub LoginBtn_Click(sender As Object, e As EventArgs) Handles LoginBtn.Click
        UpdStatBtn_Click(sender, e)
        Try
            DBverTBLTableAdapter.Connection.ConnectionString = DTConText.Text
            DBverTBLTableAdapter.Fill(DordaFenDBDataSet.DBverTBL)
        Catch ex As Exception
            MsgBox("Server Connection Failed")
            LinkLabel2_LinkClicked(sender, Nothing)
            Exit Sub
        End Try

        ' Update2Frm leaves DBVer = "1265" when the database is up to date; otherwise the update
        ' screen opens first.
        If DBVerLabel1.Text <> "1265" Then
            LinkLabel3_LinkClicked(sender, Nothing)
        End If

        Login02.DTConText.Text = DTConText.Text
        Login02.Show()
        Me.Hide()
    End Sub

    Private Sub RestartBtn_Click(sender As Object, e As EventArgs) Handles RestartBtn.Click
        Process.Start(Application.ExecutablePath)
        End
    End Sub

    Private Sub CloseBtn_Click(sender As Object, e As EventArgs) Handles CloseBtn.Click
        End
    End Sub

    Private Sub Panel2_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Panel2.MouseMove
        If drag Then
            Top = Cursor.Position.Y - mousey
            Left = Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub Panel2_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Panel2.MouseDown
        drag = True
        mousex = Cursor.Position.X - Left
        mousey = Cursor.Position.Y - Top
    End Sub

    Private Sub Panel2_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Panel2.MouseUp
        drag = False
        Refresh()
    End Sub

    ''' <summary>
    ''' Shows the panel of the chosen connection type: SQL Server, LocalDB or a cloud server.
    ''' </summary>
    Private Sub SqlServerDBRadio_CheckedChanged(sender As Object, e As EventArgs) Handles SqlServerDBRadio.CheckedChanged, LocalDBRadio.CheckedChanged, Cloud1.CheckedChanged, Cloud2.CheckedChanged, Cloud3.CheckedChanged, Cloud4.CheckedChanged, Cloud5.CheckedChanged
        Panel1.Visible = SqlServerDBRadio.Checked
        Panel3.Visible = LocalDBRadio.Checked
        Panel5.Visible = Cloud1.Checked Or Cloud2.Checked Or Cloud3.Checked Or Cloud4.Checked Or Cloud5.Checked
    End Sub

    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        txtPassword.UseSystemPasswordChar = Not CheckBox1.Checked
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        LinkLabel2_LinkClicked(sender, e)
    End Sub

    Private Sub LinkLabel5_LinkClicked(sender As Object, e As EventArgs) Handles LinkLabel5.LinkClicked, Button5.Click
        CompanyLocalDBFrm.ShowDialog()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        GroupBox4.Visible = False
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then
            ' The folder is joined directly to the database name, so it ends with a separator.
            DataPath.Text = FolderBrowserDialog1.SelectedPath & "\"
        End If
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        btnFindDatabases_Click(sender, e)
    End Sub

    ''' <summary>
    ''' LocalDB: saves the type, the data folder and the database name, then restarts.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        WriteDll("ConType.dll", "LocalDB")
        WriteDll("DBLocation.dll", DataPath.Text)
        WriteDll("Company.dll", cmbDatabases.Text)
        RestartBtn_Click(sender, e)
    End Sub

    Private Sub WriteDll(fileName As String, value As String)
        Dim filePath As String = My.Application.Info.DirectoryPath & "\" & fileName
        If System.IO.File.Exists(filePath) = True Then
            System.IO.File.Delete(filePath)
        End If
        Dim objWriter As System.IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(filePath, True)
        objWriter.WriteLine(value)
        objWriter.Close()
    End Sub

    ''' <summary>
    ''' Connection string of the SQL Server fields (Windows security when chosen).
    ''' </summary>
    Private Function ServerConString(database As String) As String
        If chkUseWindowsSecurity.Checked = True Then
            Return "Data Source=" & cmbServers.Text & ";Initial Catalog=" & database & ";Integrated Security=True"
        End If
        Return "Data Source=" & cmbServers.Text & ";Initial Catalog=" & database & ";Persist Security Info=True;User ID=" & txtUserName.Text & ";Password=" & txtPassword.Text
    End Function

    Private Sub btnFindServers_Click(sender As Object, e As EventArgs) Handles btnFindServers.Click
        Try
            Dim servers As DataTable = System.Data.Sql.SqlDataSourceEnumerator.Instance.GetDataSources()
            cmbServers.Items.Clear()
            For Each row As DataRow In servers.Rows
                If row("InstanceName").ToString = "" Then
                    cmbServers.Items.Add(row("ServerName").ToString)
                Else
                    cmbServers.Items.Add(row("ServerName").ToString & "\" & row("InstanceName").ToString)
                End If
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnFindDatabases_Click(sender As Object, e As EventArgs) Handles btnFindDatabases.Click
        If txtPassword.Text = "" And chkBlankPassAllowed.Checked = False And chkUseWindowsSecurity.Checked = False Then
            MsgBox("Please fill Password")
            Exit Sub
        End If
        Try
            Using con As New SqlClient.SqlConnection(ServerConString("master"))
                con.Open()
                Using cmd As New SqlClient.SqlCommand("SELECT name FROM sys.databases", con)
                    Dim reader As SqlClient.SqlDataReader = cmd.ExecuteReader
                    cmbDatabases.Items.Clear()
                    While reader.Read
                        cmbDatabases.Items.Add(reader(0).ToString)
                    End While
                End Using
            End Using
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub cmbDatabases_Click(sender As Object, e As EventArgs) Handles cmbDatabases.Click
        If cmbDatabases.Items.Count = 0 And cmbServers.Text <> "" Then
            btnFindDatabases_Click(sender, e)
        End If
    End Sub

    Private Sub btnTestConnection_Click(sender As Object, e As EventArgs) Handles btnTestConnection.Click
        goodCon = False
        Try
            Using con As New SqlClient.SqlConnection(ServerConString(cmbDatabases.Text))
                con.Open()
                goodCon = True
            End Using
            MsgBox("Connected.")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' SQL Server: saves the type, the server and the database, then restarts.
    ''' </summary>
    Private Sub btnFinish_Click(sender As Object, e As EventArgs) Handles btnFinish.Click
        If cmbServers.Text = "" Or cmbDatabases.Text = "" Then
            MsgBox("Please fill Server and Database Name")
            Exit Sub
        End If
        WriteDll("ConType.dll", "SQLServer")
        WriteDll("ServerName.dll", cmbServers.Text)
        WriteDll("Company.dll", cmbDatabases.Text)
        RestartBtn_Click(sender, e)
    End Sub

    Private Sub DBverTBLBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles DBverTBLBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.DBverTBLBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)
    End Sub

    ' No source shows what these controls did (hidden on this form); their events are joined here.
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click, Button7.Click, serveronbtn.Click, LinkLabel6.LinkClicked, LinkLabel7.LinkClicked, LinkLabel8.LinkClicked

    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged, TextBox2.TextChanged, TextBox3.TextChanged, RadioButton1.CheckedChanged, RadioButton2.CheckedChanged, GroupBox4.Enter

    End Sub
End Class
