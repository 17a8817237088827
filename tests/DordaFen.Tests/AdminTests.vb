' Area L (administration, settings and maintenance, jobs L1-L18) and its joined handlers,
' driven from the main window's Administration, Settings and Tools menus.
Public Class AdminTests

    Private Shared Function Unique(prefix As String) As String
        Return prefix & " " & Guid.NewGuid().ToString("N").Substring(0, 8)
    End Function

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

    ' Runs act on the first visible form of type T once it shows: drives a form the program opens
    ' with ShowDialog, whose modal loop keeps the test waiting until the form closes.
    Private Shared Sub WhenShown(Of T As Form)(act As Action(Of T))
        Dim poll As New Timer With {.Interval = 100}
        AddHandler poll.Tick, Sub()
                                  Dim frm = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(f) f.Visible)
                                  If frm Is Nothing Then Return
                                  poll.Stop()
                                  act(frm)
                              End Sub
        poll.Start()
    End Sub

    ' The first start also opens the classic home, whose load opens a Sales voucher and hides the
    ' main window; the main window is then shown again, as its children need.
    Private Shared Function OpenMain() As MdiMainFrm
        Dim main = MainWindow.Open()
        If Not main.Visible Then main = MainWindow.Open()
        Return main
    End Function

    ' L1: the users page's Edit User button and the home page's Create / Edit User button open
    ' their pages of the built layout.
    <Fact>
    Public Sub L1_UserPagesOpenFromTheirButtons()
        Dim main = OpenMain()
        main.UserAccountsToolStripMenuItem.PerformClick()
        Pump(1)
        Dim frm = Global.DordaFen.My.MyProject.Forms.UserAccount2
        frm.NewUsr.PerformClick()
        Assert.Same(frm.TabPage10, frm.TabControl3.SelectedTab)
        Assert.Equal("Allow to login any computer", frm.ComboBox2.Text)
        frm.PermiBtn.PerformClick()
        Assert.Same(frm.TabPage9, frm.TabControl2.SelectedTab)
        frm.NewUserBtn.PerformClick()
        Assert.Same(frm.TabPage7, frm.TabControl2.SelectedTab)
        frm.Close()
    End Sub

    ' L2: Administration > Activity Monitor lists today's activity, filtered to one user.
    <Fact>
    Public Sub L2_ActivityMonitorShowsAUsersActivity()
        Dim user = Unique("Clerk")
        Scalar("INSERT INTO ActivityMonitor2 (AMDate, AMDateTime, AMPCName, AMUser, AMAction, AMBranch, AMVCType, AMVCName, AMVCNo, AMNotes) VALUES (@p0, 'now', 'PC', @p1, 'Login', @p2, '', '', '', '')", Date.Today, user, Branch)
        Dim main = OpenMain()
        main.ActivityMonitorToolStripMenuItem.PerformClick()
        Pump(1)
        Dim frm = Global.DordaFen.My.MyProject.Forms.ActivityMonitorFrm
        frm.CheckBox4.Checked = True
        frm.ComboBox3.Text = user
        frm.DtWiseLoadBtn.PerformClick()
        Pump(0.5)
        Assert.Equal(1, frm.ActivityMonitor2BindingSource.Count)
        Assert.Equal("Login", CStr(CType(frm.ActivityMonitor2BindingSource(0), DataRowView)("AMAction")))
        ' A user name with an apostrophe is listed the same way.
        Dim named = Unique("O'Neil")
        Scalar("INSERT INTO ActivityMonitor2 (AMDate, AMDateTime, AMPCName, AMUser, AMAction, AMBranch, AMVCType, AMVCName, AMVCNo, AMNotes) VALUES (@p0, 'now', 'PC', @p1, 'Logout', @p2, '', '', '', '')", Date.Today, named, Branch)
        frm.ComboBox3.Text = named
        frm.DtWiseLoadBtn.PerformClick()
        Pump(0.5)
        Assert.Equal(1, frm.ActivityMonitor2BindingSource.Count)
        Assert.Equal("Logout", CStr(CType(frm.ActivityMonitor2BindingSource(0), DataRowView)("AMAction")))
        frm.Close()
    End Sub

    ' L6: Tools > Data Backup / Restore announces the backup manager and starts it from the program
    ' folder; it is not installed here, so the start fails with the system's error.
    <Fact>
    Public Sub L6_BackupManagerStartFailsWhenNotInstalled()
        Dim main = OpenMain()
        Dim ex = Record.Exception(Sub() main.DataBackupRestoreToolStripMenuItem.PerformClick())
        Assert.IsType(Of ComponentModel.Win32Exception)(ex)
        Assert.Contains("Please wait while for loading database backup manager.", Messages)
    End Sub

    ' L7: Administration > Update DB on a database already at this program's version refuses to
    ' run and leaves the version row as it is.
    <Fact>
    Public Sub L7_UpdateDbRefusesAnUpToDateDatabase()
        Dim main = OpenMain()
        main.UpdateDBToolStripMenuItem.PerformClick()
        Pump(1)
        Dim frm = Global.DordaFen.My.MyProject.Forms.UpdateDB
        Assert.Equal("Updated", frm.DBUpdStatusTextBox.Text)
        frm.Button1.PerformClick()
        Pump(0.5)
        Assert.Contains("Database Already Updated. Please Update DordaFen", Messages)
        Assert.False(frm.Timer1.Enabled)
        Assert.Equal("Updated", Scalar("SELECT DBUpdStatus FROM DBverTBL"))
        frm.Close()
    End Sub

    ' L7: Update DB's own update and Force Update unlock with the password of an Admin account made
    ' in User Accounts, not with another word.
    <Fact>
    Public Sub L7_UpdateDbUnlocksWithAnAdminPassword()
        Dim main = OpenMain()
        Dim pass = Unique("pw")
        main.UserAccountsToolStripMenuItem.PerformClick()
        Pump(1)
        Dim users = Global.DordaFen.My.MyProject.Forms.UserAccount2
        users.NewUsr.PerformClick()
        users.NewUserBtn.PerformClick()
        users.UnameTxt.Text = Unique("Boss")
        users.PassTxt.Text = pass
        users.pintxt.Text = "4444"
        users.BranchTxt.Text = Branch
        users.RollTxt.SelectedItem = "Admin"
        users.BranchAccCmb.Text = "All Branches"
        users.SvBtn.PerformClick()
        users.Close()
        main.UpdateDBToolStripMenuItem.PerformClick()
        Pump(1)
        Dim frm = Global.DordaFen.My.MyProject.Forms.UpdateDB
        frm.CheckBox1.Checked = True
        frm.adminPass.Text = pass & "x"
        Assert.False(frm.LinkLabel1.Enabled)
        frm.adminPass.Text = pass
        Assert.True(frm.LinkLabel1.Enabled)
        Assert.True(frm.CheckBox2.Enabled)
        frm.Close()
    End Sub

    ' L10: Administration > Force Delete Transactions removes every row of one voucher and logs it.
    <Fact>
    Public Sub L10_ForceDeleteRemovesAVoucher()
        Dim no = New Random().Next(700000, 999999)
        Scalar("INSERT INTO TransactionsTBL (MVoucherName, MVoucherType, MBranch, MInvNo) VALUES ('Sales', 'Sales', @p0, @p1)", Branch, no)
        Scalar("INSERT INTO TransactionSingleTBL (MSVoucherName, MSVoucherType, MSBranch, MSInvNo) VALUES ('Sales', 'Sales', @p0, @p1)", Branch, no)
        Scalar("INSERT INTO LedgerMainTBL (LedVoucherName, LedVoucherType, LedBranch, LedVoucherNumber, LedLedgerName) VALUES ('Sales', 'Sales', @p0, @p1, 'Cash')", Branch, no)
        Dim main = OpenMain()
        WhenShown(Of FourceDeleteTransactions)(Sub(frm)
                                                   frm.VouchersCmb.Text = "Sales"
                                                   frm.BranchCombo.Text = Branch
                                                   frm.vcnotxt.Text = CStr(no)
                                                   frm.delbtn.PerformClick()
                                                   frm.Close()
                                               End Sub)
        main.ForceDeleteTransactionsToolStripMenuItem.PerformClick()
        Pump(0.5)
        Assert.Contains("Deleted", Messages)
        Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM TransactionsTBL WHERE MInvNo = @p0 AND MVoucherName = 'Sales'", no)))
        Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM TransactionSingleTBL WHERE MSInvNo = @p0 AND MSVoucherName = 'Sales'", no)))
        Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM LedgerMainTBL WHERE LedVoucherNumber = @p0 AND LedVoucherName = 'Sales'", no)))
        Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM ActivityMonitor2 WHERE AMVCNo = @p0 AND AMVCName = 'Sales'", CStr(no))))
    End Sub

    ' L10: a range delete whose From number already equals To deletes nothing after To and stops.
    <Fact>
    Public Sub L10_ForceDeleteRangeStopsAtTo()
        Dim no = New Random().Next(700000, 999999)
        Scalar("INSERT INTO TransactionsTBL (MVoucherName, MVoucherType, MBranch, MInvNo) VALUES ('Sales', 'Sales', @p0, @p1)", Branch, no + 1)
        Dim main = OpenMain()
        Dim stillRunning = True
        WhenShown(Of FourceDeleteTransactions)(Sub(frm)
                                                   frm.TabControl1.SelectedTab = frm.TabPage2
                                                   frm.VouchersCmb.Text = "Sales"
                                                   frm.BranchCombo.Text = Branch
                                                   frm.FromVCno.Text = CStr(no)
                                                   frm.ToVcNo.Text = CStr(no)
                                                   frm.Button1.PerformClick()
                                                   Pump(3.5)
                                                   stillRunning = frm.Timer1.Enabled
                                                   frm.Timer1.Enabled = False
                                                   frm.TabControl1.SelectedTab = frm.TabPage1
                                                   frm.Close()
                                               End Sub)
        main.ForceDeleteTransactionsToolStripMenuItem.PerformClick()
        Pump(0.5)
        Assert.False(stillRunning)
        Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM TransactionsTBL WHERE MInvNo = @p0 AND MVoucherName = 'Sales'", no + 1)))
    End Sub

    ' L10: a range delete removes every voucher from From to To, From itself included.
    <Fact>
    Public Sub L10_ForceDeleteRangeDeletesFromThroughTo()
        Dim no = New Random().Next(700000, 999999)
        Scalar("INSERT INTO TransactionsTBL (MVoucherName, MVoucherType, MBranch, MInvNo) VALUES ('Sales', 'Sales', @p0, @p1)", Branch, no)
        Scalar("INSERT INTO TransactionsTBL (MVoucherName, MVoucherType, MBranch, MInvNo) VALUES ('Sales', 'Sales', @p0, @p1)", Branch, no + 1)
        Dim main = OpenMain()
        WhenShown(Of FourceDeleteTransactions)(Sub(frm)
                                                   frm.TabControl1.SelectedTab = frm.TabPage2
                                                   frm.VouchersCmb.Text = "Sales"
                                                   frm.BranchCombo.Text = Branch
                                                   frm.FromVCno.Text = CStr(no)
                                                   frm.ToVcNo.Text = CStr(no + 1)
                                                   frm.Button1.PerformClick()
                                                   Pump(7)
                                                   frm.Timer1.Enabled = False
                                                   frm.TabControl1.SelectedTab = frm.TabPage1
                                                   frm.Close()
                                               End Sub)
        main.ForceDeleteTransactionsToolStripMenuItem.PerformClick()
        Pump(0.5)
        Assert.Contains("Deleted", Messages)
        Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM TransactionsTBL WHERE MInvNo IN (@p0, @p1) AND MVoucherName = 'Sales'", no, no + 1)))
    End Sub

    ' L10: with no voucher number nothing is deleted and the screen says why.
    <Fact>
    Public Sub L10_ForceDeleteNeedsAVoucherNumber()
        Dim main = OpenMain()
        WhenShown(Of FourceDeleteTransactions)(Sub(frm)
                                                   frm.VouchersCmb.Text = "Sales"
                                                   frm.vcnotxt.Text = ""
                                                   frm.delbtn.PerformClick()
                                                   frm.Close()
                                               End Sub)
        main.ForceDeleteTransactionsToolStripMenuItem.PerformClick()
        Pump(0.5)
        Assert.Contains("Empty Voucher Number", Messages)
        Assert.DoesNotContain("Deleted", Messages)
    End Sub

    ' L11: Administration > Close All Opened Voucher releases every voucher marked open.
    <Fact>
    Public Sub L11_CloseAllOpenedVouchers()
        Dim main = OpenMain()
        Dim id = Scalar("INSERT INTO TransactionSingleTBL (MSVoucherName, MSParyt, IsOpenVoucher) VALUES ('Sales', @p0, 'Open'); SELECT SCOPE_IDENTITY()", Unique("Locked"))
        main.CloseAllOpenedVoucherToolStripMenuItem.PerformClick()
        Pump(0.5)
        Assert.Equal("Close", Scalar("SELECT IsOpenVoucher FROM TransactionSingleTBL WHERE MSID = @p0", id))
    End Sub

    ' L12: Administration > Re-Connect clears the connection pools and says so.
    <Fact>
    Public Sub L12_Reconnect()
        Dim main = OpenMain()
        main.ReConnectToolStripMenuItem.PerformClick()
        Pump(1, Function() Messages.Contains("Connected."))
        Assert.Contains("Connected.", Messages)
    End Sub

    ' L13: Update Data Entry > Update Cost Value first checks the internet; this machine has none,
    ' so the tool is neither downloaded nor run.
    <Fact>
    Public Sub L13_DataFixToolNeedsTheInternet()
        Dim main = OpenMain()
        main.UpdatateCostValueToolStripMenuItem.PerformClick()
        Pump(1, Function() Messages.Count > 0)
        Assert.NotEmpty(Messages)
        Assert.False(IO.File.Exists(IO.Path.Combine(Global.DordaFen.My.MyProject.Application.Info.DirectoryPath, "UpdateTransactions001.exe")))
    End Sub

    ' L15: Administration > Update Anywhere Search rebuilds an item's combined search text.
    <Fact>
    Public Sub L15_AnywhereSearchTextRebuilt()
        Dim name = Unique("Widget")
        Scalar("INSERT INTO ItemHeadTbl (ItemName, ItemCode, ItemBarcode, ItemDescription, ItemCostRate) VALUES (@p0, 'C1', 'B1', 'Blue', 0)", name)
        Dim main = OpenMain()
        main.UpdateAnywhereSearchToolStripMenuItem.PerformClick()
        Pump(1)
        Dim frm = Global.DordaFen.My.MyProject.Forms.UpdateAnywhereSearch
        frm.UpdateBtn.PerformClick()
        Pump(0.5)
        Assert.Contains("Updated", Messages)
        Assert.Equal(name & " C1 B1 Blue", Scalar("SELECT ItemAnywareSearch FROM ItemHeadTbl WHERE ItemName = @p0", name))
    End Sub

    ' L16: Administration > Update Inventory Ledger refuses while the company does not post
    ' inventory to the ledger.
    <Fact>
    Public Sub L16_InventoryLedgerNeedsPostingEnabled()
        Dim main = OpenMain()
        main.UpdateInventoryLedgerToolStripMenuItem.PerformClick()
        Pump(1)
        Dim frm = Global.DordaFen.My.MyProject.Forms.UpdateInventoryLedger
        main.InventoryLedgerPostingTextBox.Text = "Disable"
        frm.UpdateBtn.PerformClick()
        Pump(0.5)
        Assert.Contains("Inventory ledger posting is not enabled for this company.", Messages)
        frm.Close()
    End Sub

    ' L17: Administration > Employee PIN stores a PIN for an employee ledger and refuses the same
    ' PIN for another employee.
    <Fact>
    Public Sub L17_EmployeePins()
        Dim first = Unique("Emp")
        Dim second = Unique("Emp")
        Scalar("INSERT INTO LedgerHeadTbl (LedName, LedLedgerType) VALUES (@p0, 'Employee')", first)
        Scalar("INSERT INTO LedgerHeadTbl (LedName, LedLedgerType) VALUES (@p0, 'Employee')", second)
        Dim pin = CStr(New Random().Next(100000, 999999))
        Dim main = OpenMain()
        main.EmployeePINToolStripMenuItem.PerformClick()
        Pump(1)
        Dim frm = Global.DordaFen.My.MyProject.Forms.EmployeePIN
        frm.EmployeeCmb.Text = first
        frm.PINTxt.Text = pin
        frm.SaveBtn.PerformClick()
        Assert.Equal("PIN saved.", Global.DordaFen.My.MyProject.Forms.MsgForm.MsgLabel.Text)
        Assert.Equal(pin, Scalar("SELECT EmployeePIN FROM LedgerHeadTbl WHERE LedName = @p0", first))
        frm.EmployeeCmb.Text = second
        frm.PINTxt.Text = pin
        frm.SaveBtn.PerformClick()
        Assert.Equal("This PIN is used by another employee.", Global.DordaFen.My.MyProject.Forms.MsgForm.MsgLabel.Text)
        Assert.True(IsDBNull(Scalar("SELECT EmployeePIN FROM LedgerHeadTbl WHERE LedName = @p0", second)))
        Global.DordaFen.My.MyProject.Forms.MsgForm.Close()
        frm.Close()
    End Sub

    ' The administration screens refuse a login whose role is "User", and the Admin-only ones any
    ' role but "Admin".
    <Fact>
    Public Sub AdministrationRefusesOtherRoles()
        Dim main = OpenMain()
        Try
            main.UserRollLbl.Text = "User"
            main.UserAccountsToolStripMenuItem.PerformClick()
            main.ClearTransactionsToolStripMenuItem.PerformClick()
            main.UpdateAnywhereSearchToolStripMenuItem.PerformClick()
            main.UserRollLbl.Text = "Manager"
            main.ForceDeleteTransactionsToolStripMenuItem.PerformClick()
            main.UpdateInventoryLedgerToolStripMenuItem.PerformClick()
            main.EmployeePINToolStripMenuItem.PerformClick()
            Pump(1, Function() Messages.Count >= 6)
            Assert.Equal({"Only Admin Can Access User Accounts", "Please Login Admin.", "Please Login Admin.", "Admins Only", "Admins Only", "Admin only."}, Messages.ToArray())
            Dim forms = Global.DordaFen.My.MyProject.Forms
            Assert.DoesNotContain(Application.OpenForms.Cast(Of Form)(), Function(f) TypeOf f Is UserAccount2 OrElse TypeOf f Is ClearDataFrm OrElse TypeOf f Is UpdateAnywhereSearch OrElse TypeOf f Is EmployeePIN)
        Finally
            main.UserRollLbl.Text = "Admin"
        End Try
    End Sub

End Class
