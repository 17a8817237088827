' The program's start as the application framework runs it: Form1 (the main form, hidden once the
' connection works) opens Login02, which reads the users of the company database. The licence check
' stays in force, so login stays disabled on this machine.
Public Class StartTests

    <Fact>
    Public Sub StartReachesLoginWithTheCompanyUsersAndLoginDisabled()
        EnsureCompany()
        Dim name = "User " & Guid.NewGuid().ToString("N").Substring(0, 8)
        Using con As New SqlConnection(ConnectionString), cmd As New SqlCommand("INSERT INTO UserAcc2 (UserName, Password, UserRoll, UsrBranch) VALUES (@n, @n, 'Admin', @b)", con)
            cmd.Parameters.AddWithValue("@n", name)
            cmd.Parameters.AddWithValue("@b", Branch)
            con.Open()
            cmd.ExecuteNonQuery()
            ' The version the first start's update stores; without it the update screen would open (modal).
            cmd.CommandText = "SELECT DBVer FROM DBverTBL"
            Assert.Equal("1265", cmd.ExecuteScalar())
        End Using
        FreshStart()
        Dim forms = Global.DordaFen.My.MyProject.Forms
        CatchMessages()
        Try
            Dim main = forms.Form1
            ' As the application framework does while its splash shows: it pumps messages in Load.
            AddHandler main.Load, Sub() Pump(2)
            main.Show()
            Assert.True(Pump(60, Function() Application.OpenForms.OfType(Of Login02)().Any(Function(f) f.Visible)))
            Dim login = Application.OpenForms.OfType(Of Login02)().Single()
            Assert.False(main.Visible)

            ' The branches to log in to: a new company's first branch.
            Assert.NotEqual(-1, login.BranchCombo.FindStringExact(Branch))

            ' Typing the user's name selects the user's row, as at a real login.
            login.TextBox1.Text = name
            Assert.Equal(1, login.UserAcc2BindingSource.Count)
            Assert.Equal(name, DirectCast(login.UserAcc2BindingSource.Current, DataRowView)("UserName"))

            ' The licence timer has run its check: no licence row for this machine.
            Assert.True(Pump(30, Function() Not login.Timer1.Enabled))
            Pump(1)
            Assert.False(login.LoginBTN.Enabled)
            Assert.DoesNotContain("Server Connection Failed", Messages)
        Finally
            forms.Login02 = Nothing
            forms.Form1 = Nothing
            Using con As New SqlConnection(ConnectionString), cmd As New SqlCommand("DELETE FROM UserAcc2 WHERE UserName = @n", con)
                cmd.Parameters.AddWithValue("@n", name)
                con.Open()
                cmd.ExecuteNonQuery()
            End Using
        End Try
    End Sub

    <Fact>
    Public Sub WrongServerSettingShowsConnectionFailedAndTheSettings()
        ' The server setting file beside the program names a port where nothing listens.
        Dim setting = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "ServerName.dll")
        Dim saved = IO.File.ReadAllText(setting)
        FreshStart()
        Dim forms = Global.DordaFen.My.MyProject.Forms
        CatchMessages()
        Try
            IO.File.WriteAllText(setting, "127.0.0.1,1")
            Dim main = forms.Form1
            main.Show()
            Assert.True(Pump(30, Function() Messages.Count > 0))
            Assert.Equal({"Server Connection Failed"}, Messages)
            Assert.True(main.Visible)
            Assert.True(main.GroupBox4.Visible)
            Assert.Empty(Application.OpenForms.OfType(Of Login02)())
        Finally
            IO.File.WriteAllText(setting, saved)
            forms.Form1 = Nothing
        End Try
    End Sub

    ' As at a new start of the program: no window of an earlier test is open (their timers would run
    ' while the start pumps messages), and Form1 and Login02 are made anew.
    Private Sub FreshStart()
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            f.Dispose()
        Next
        Global.DordaFen.My.MyProject.Forms.Form1 = Nothing
        Global.DordaFen.My.MyProject.Forms.Login02 = Nothing
    End Sub

End Class
