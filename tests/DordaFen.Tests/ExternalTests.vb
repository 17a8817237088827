' Area K (communication and external services, jobs K1-K5). No outside server is reached: where the
' program's settings name a server they point at 127.0.0.1 on a closed port, and the tests check what
' runs on this machine up to the sending and the program's own error path when nothing answers.
Public Class ExternalTests

    Private Shared Function Scalar(sql As String, ParamArray values As Object()) As Object
        Using con As New SqlConnection(ConnectionString)
            con.Open()
            Using cmd As New SqlCommand(sql, con)
                For i = 0 To values.Length - 1
                    cmd.Parameters.AddWithValue("@p" & i, values(i))
                Next
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function

    Private Shared Sub ClickLink(link As LinkLabel)
        GetType(LinkLabel).GetMethod("OnLinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(link, {New LinkLabelLinkClickedEventArgs(link.Links(0))})
    End Sub

    Private Shared Function OpenMain() As MdiMainFrm
        Dim main = MainWindow.Open()
        If Not main.Visible Then main = MainWindow.Open()
        Return main
    End Function

    ' The settings forms edit the one settings row the company database holds.
    Private Shared Sub EnsureSettingsRows()
        Scalar("IF NOT EXISTS (SELECT 1 FROM SMSSettingsTBL) INSERT INTO SMSSettingsTBL (SMSSetWebsite) VALUES ('')")
        Scalar("IF NOT EXISTS (SELECT 1 FROM FTP_Tbl) INSERT INTO FTP_Tbl (FTPHost, FTPPort, FTPUsername, FTPPassword, BaseFolder) VALUES ('', 21, '', '', '')")
    End Sub

    Private Shared Function OpenSmsSettings() As SMSSettingFrm
        EnsureSettingsRows()
        OpenMain()
        Dim home = Global.DordaFen.My.MyProject.Forms.MenueFrm
        Assert.True(Pump(3, Function() home.Visible))
        Dim frm = Global.DordaFen.My.MyProject.Forms.SMSSettingFrm
        If Not home.SettingPnl.Visible Then home.Button4.PerformClick()
        home.SMSSettings.PerformClick()
        Pump(1)
        Assert.True(frm.Visible)
        Return frm
    End Function

    ' K1: Tools/Settings > SMS And Settings: the gateway account is saved for the chosen provider,
    ' a template is saved with its text, and a single SMS of that text (the gateway's address
    ' pointed at this machine) is built and logged.
    <Fact>
    Public Sub K1_SmsGatewayIsSavedAndASingleSmsLogged()
        Dim user = "acct" & Guid.NewGuid().ToString("N").Substring(0, 6)
        Dim frm = OpenSmsSettings()
        frm.SettingsBtn.PerformClick()
        frm.ComboBox1.Text = "Bahrain SMS"
        frm.UserTxt.Text = user
        frm.PasswordTxt.Text = "secret"
        frm.CountryCode.Text = "973"
        frm.SaveBtn.PerformClick()
        Assert.Contains("Saved", Messages)
        Assert.Equal("https://www.bahrainsms.net", Scalar("SELECT SMSSetWebsite FROM SMSSettingsTBL WHERE SMSSetUserName = @p0", user))
        Assert.Equal("973", Scalar("SELECT SMSSettCountryCode FROM SMSSettingsTBL WHERE SMSSetUserName = @p0", user))

        Dim text = "Order ready " & user
        frm.Close()
        frm = OpenSmsSettings()
        frm.SMSBtn.PerformClick()
        frm.SMSSetAPI1TextBox.Text = "http://127.0.0.1:9/api/?username="
        frm.MobnoTxt.Text = "33445566"
        ' Two templates, each saved with its own text; the last one's text is taken for the SMS.
        For Each id In {user & "a", user}
            ClickLink(frm.LinkLabel1)
            Dim template = Global.DordaFen.My.MyProject.Forms.SMSTemplate
            Assert.True(Pump(2, Function() template.Visible))
            template.TextBox1.Text = id
            template.TextBox2.Text = "Order ready " & id
            template.saveclose.PerformClick()
            Pump(0.3)
        Next
        For Each id In {user & "a", user}
            Assert.Equal("Order ready " & id, Scalar("SELECT SMSTemplate FROM SMSTemplateTBL WHERE SMSTemplateID = @p0", id))
        Next
        Assert.Equal(text, frm.SMStxt.Text)
        frm.SendSingleBtn.PerformClick()
        Pump(0.5)
        Assert.Equal("http://127.0.0.1:9/api/?username=" & user & "&password=secret&sms=" & Uri.EscapeDataString(text) & "&mobile=97333445566&binary=0", frm.ApiLindSentTxt.Text)
        Assert.Equal("97333445566", Scalar("SELECT SMSStrMobno FROM SMSStoreTBL WHERE SMSStrSMSTxt = @p0", text))
        frm.Close()
    End Sub

    ' K1: sending without a message refuses with the program's message and logs nothing.
    <Fact>
    Public Sub K1_SmsWithoutTextIsRefused()
        Dim frm = OpenSmsSettings()
        frm.SMSBtn.PerformClick()
        frm.MobnoTxt.Text = "33445566"
        frm.SMStxt.Text = ""
        Dim before = CInt(Scalar("SELECT COUNT(*) FROM SMSStoreTBL"))
        frm.SendSingleBtn.PerformClick()
        Assert.Contains("Please Type SMS And Mobile Number", Messages)
        Assert.Equal(before, CInt(Scalar("SELECT COUNT(*) FROM SMSStoreTBL")))
        frm.Close()
    End Sub

    ' K3: the FTP settings are saved and the main window takes them; the FTP browser, pointed at
    ' a closed port of this machine, reports the program's FTP error and lists nothing.
    <Fact>
    Public Sub K3_FtpSettingsSavedAndUnreachableServerReported()
        EnsureSettingsRows()
        Dim main = OpenMain()
        Dim user = "ftp" & Guid.NewGuid().ToString("N").Substring(0, 6)
        Dim cfg = Global.DordaFen.My.MyProject.Forms.FtpConnectFrm
        cfg.MdiParent = main
        cfg.Show()
        Pump(0.5)
        Type(cfg.FTPHostTextBox, "ftp://127.0.0.1:1/")
        Type(cfg.FTPPortTextBox, "1")
        Type(cfg.FTPUsernameTextBox, user)
        Type(cfg.FTPPasswordTextBox, "pw")
        Type(cfg.BaseFolderTextBox, "/public")
        cfg.Save_Btn.PerformClick()
        Pump(0.3)
        Assert.Equal("ftp://127.0.0.1:1/", Scalar("SELECT FTPHost FROM FTP_Tbl WHERE FTPUsername = @p0", user))
        Assert.Equal(user, main.FTPUsernameTextBox.Text)

        Dim browser As New FTP_MainFrm()
        browser.Show()
        Pump(1)
        Assert.Contains(Messages, Function(m) m.StartsWith("FTP Error: "))
        Assert.Equal(1, browser.FtpTreeView.Nodes.Count)
        Assert.Equal(0, browser.FtpTreeView.Nodes(0).Nodes.Count)
        browser.Close()
    End Sub

    ' K4: Support > Remote Support first checks the internet; with none, it says so and downloads nothing.
    <Fact>
    Public Sub K4_RemoteSupportNeedsTheInternet()
        Dim main = OpenMain()
        main.RemoteSupportToolStripMenuItem.PerformClick()
        Pump(0.5)
        Assert.Contains("Computer not connected to the internet.", Messages)
        Assert.False(IO.File.Exists(IO.Path.Combine(My.Application.Info.DirectoryPath, "RemoteSupport.exe")))
    End Sub

    ' Points the gateway of the open SMS screen at a closed port of this machine.
    Private Shared Sub PointGatewayHere(frm As SMSSettingFrm)
        frm.SMSSetWebsiteTextBox.Text = "https://www.bahrainsms.net"
        frm.SMSSetAPI1TextBox.Text = "http://127.0.0.1:9/api/?username="
        frm.SMSSetUserNameTextBox.Text = "shop"
        frm.SMSSetAPI2TextBox.Text = "&password="
        frm.SMSSetPasswordTextBox.Text = "secret"
        frm.SMSSetAPI3TextBox.Text = "&sms="
        frm.SMSSetAPI4TextBox.Text = "&mobile="
        frm.SMSSetAPI5TextBox.Text = "&binary=0"
    End Sub

    ' K1: a message with an ampersand, a hash sign and an accented letter goes into the gateway's
    ' address escaped, so the gateway gets all of it, and the log keeps the text as typed.
    <Fact>
    Public Sub K1_SmsTextIsEscapedInTheGatewayAddress()
        Dim frm = OpenSmsSettings()
        frm.SMSBtn.PerformClick()
        PointGatewayHere(frm)
        frm.SMSSettCountryCodeTextBox1.Text = "973"
        frm.MobnoTxt.Text = "33445566"
        Dim text = "Tea & cake #2 café " & Guid.NewGuid().ToString("N").Substring(0, 6)
        frm.SMStxt.Text = text
        frm.SendSingleBtn.PerformClick()
        Pump(0.5)
        Assert.Equal("http://127.0.0.1:9/api/?username=shop&password=secret&sms=Tea%20%26%20cake%20%232%20caf%C3%A9%20" & text.Substring(text.Length - 6) & "&mobile=97333445566&binary=0", frm.ApiLindSentTxt.Text)
        Assert.Equal(text, Scalar("SELECT SMSStrSMSTxt FROM SMSStoreTBL WHERE SMSStrSMSTxt LIKE @p0", "%" & text.Substring(text.Length - 6)))
        frm.Close()
    End Sub

    ' K1: with a receipt and a journal open (and the sales voucher the home menu opens), a single
    ' SMS is logged under the title of the first of them: sales, else the receipt.
    <Fact>
    Public Sub K1_SmsIsLoggedWithTwoVouchersOpen()
        Dim main = OpenMain()
        Dim forms = Global.DordaFen.My.MyProject.Forms
        main.ReceiptToolStripMenuItem1.PerformClick()
        main.JournalToolStripMenuItem.PerformClick()
        Try
            Assert.True(Pump(10, Function() forms.RecPayFrm.Visible AndAlso forms.Journalfrm3.Visible))
            Dim frm = OpenSmsSettings()
            frm.SMSBtn.PerformClick()
            PointGatewayHere(frm)
            frm.MobnoTxt.Text = "33445566"
            Dim text = "Two open " & Guid.NewGuid().ToString("N").Substring(0, 6)
            frm.SMStxt.Text = text
            frm.SendSingleBtn.PerformClick()
            Pump(0.5)
            Assert.Equal(If(forms.MainTransaction2.Visible, forms.MainTransaction2.TittleHead.Text, forms.RecPayFrm.TittleHead.Text), Scalar("SELECT SMSStrVoucher FROM SMSStoreTBL WHERE SMSStrSMSTxt = @p0", text))
            frm.Close()
        Finally
            forms.RecPayFrm.Close()
            forms.Journalfrm3.Close()
        End Try
    End Sub

    ' K2: Bulk SMS to the customers goes past a customer without a mobile number and runs to the
    ' end of the list, logging the customer that has one.
    <Fact>
    Public Sub K2_BulkSmsGoesPastACustomerWithoutMobile()
        Dim tag = Guid.NewGuid().ToString("N").Substring(0, 6)
        For Each mobile In {Nothing, "33445566"}
            Scalar("INSERT INTO LedgerHeadTbl (LedName, LedLedgerType, LedgerUnder, LedAccountSpecific, LedAct, LedStatementLockStatus, LedMobNo) VALUES (@p0, 'Customer', 'Customer', '', 'Active', '', @p1)", "Bulk " & tag & If(mobile, "-"), If(mobile, CObj(DBNull.Value)))
        Next
        Dim frm = OpenSmsSettings()
        Try
            Errors.Clear()
            PointGatewayHere(frm)
            frm.BulkSmsBtn.PerformClick()
            frm.LoadBtn.PerformClick()
            frm.SMStxt.Text = "Sale " & tag
            frm.TextBox1.Text = "1"
            frm.Button3.PerformClick()
            Assert.True(Pump(60, Function() Errors.Count > 0 OrElse (frm.LineCountLBL.Text = frm.TotalCountLBL.Text AndAlso Not frm.BulkSMSTimer.Enabled)))
            Assert.Empty(Errors)
            Assert.Equal("Bulk " & tag & "33445566", Scalar("SELECT SMSStrToName FROM SMSStoreTBL WHERE SMSStrSMSTxt = @p0 AND SMSStrMobno LIKE '%33445566'", "Sale " & tag))
        Finally
            frm.BulkSMSTimer.Enabled = False
            frm.Close()
        End Try
    End Sub
End Class
