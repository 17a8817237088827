' Settings, admin and report screens whose code writes bound boxes or grid rows, run
' from their menus under Mono (users and permissions, statement references, repair, statement print).
Public Class MonoSettingsTests
    Inherits ReportsData

    ' L1: Administration > User Accounts: a new group and a new user of that group each get the
    ' default permission list under their own name, and the user keeps the group chosen for it;
    ' the group's permissions rule its user's vouchers.
    <Fact>
    Public Sub L1_NewGroupAndUserGetTheirPermissions()
        Dim main = OpenMain()
        Dim group = Unique("Group"), user = Unique("clerk")
        main.UserAccountsToolStripMenuItem.PerformClick()
        Pump(1)
        Dim frm = Global.DordaFen.My.MyProject.Forms.UserAccount2
        frm.UserGrpBtn.PerformClick()
        frm.GroupNameTxt.Text = group
        frm.GroupSaveBtn.PerformClick()
        frm.NewUsr.PerformClick()
        frm.NewUserBtn.PerformClick()
        frm.UnameTxt.Text = user
        frm.PassTxt.Text = "k2pw"
        frm.pintxt.Text = "3333"
        frm.BranchTxt.Text = Branch
        frm.RollTxt.SelectedItem = "User"
        frm.BranchAccCmb.Text = "All Branches"
        frm.UserGroupLBL.SelectedIndex = frm.UserGroupLBL.FindStringExact(group)
        frm.SvBtn.PerformClick()
        Assert.Equal(group, Scalar("SELECT UserGroup FROM UserAcc2 WHERE UserName = @u", "@u", user))
        For Each name In {group, user}
            Assert.Equal("Allow", Scalar("SELECT PView FROM UsrPrmiss WHERE PerUserName = @u AND PVoucher = 'Cash On Hand' AND PerType = 'DashBoard'", "@u", name))
            Assert.Equal("Block", Scalar("SELECT PView FROM UsrPrmiss WHERE PerUserName = @u AND PVoucher = 'Show Fake Cost Instead of Cost Price'", "@u", name))
        Next
        ' On the permission page the group's Sales View shows ticked; unticked and saved, it stores
        ' "Block", and the user of the group logged in by Switch User is refused the Sales voucher,
        ' although the user's own list allows it; ticked again, the voucher opens.
        frm.PermissionsBTN.PerformClick()
        Pump(0.3)
        Dim groups = frm.UserGroup_TBLDataGridView
        groups.CurrentCell = groups.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(0).Value) = group).Cells(0)
        Pump(0.3)
        Dim grid = frm.UsrPrmissDataGridView
        Dim click = Sub(allow As String)
                        Dim view = grid.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(0).Value) = "Sales").Cells(1)
                        Assert.Equal(allow <> "Allow", view.FormattedValue)
                        grid.CurrentCell = view
                        grid.Focus()
                        GetType(DataGridView).GetMethod("OnCellContentClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(grid, {New DataGridViewCellEventArgs(1, view.RowIndex)})
                        frm.SavBtn.Focus()
                        frm.SavBtn.PerformClick()
                        Assert.Equal(allow, Scalar("SELECT PView FROM UsrPrmiss WHERE PerUserName = @u AND PVoucher = 'Sales' AND PerType = 'Vouchers'", "@u", group))
                    End Sub
        click("Block")
        Dim labels = {main.UserLBL, main.UsergroupLBL, main.PassLBL, main.UserRollLbl}
        Dim before = labels.Select(Function(l) l.Text).ToArray()
        Try
            main.SwitchUserToolStripMenuItem.PerformClick()
            Dim relogin = Global.DordaFen.My.MyProject.Forms.ReLoginFrm
            Assert.True(Pump(3, Function() relogin.Visible))
            relogin.TextBox1.Text = user
            relogin.TextBox2.Text = "k2pw"
            relogin.LoginBTN.PerformClick()
            Pump(0.5)
            Assert.Equal(group, main.UsergroupLBL.Text)
            Messages.Clear()
            main.SalesToolStripMenuItem.PerformClick()
            Assert.True(Pump(3, Function() Messages.Contains("User Permission Blocked")))
            click("Allow")
            Messages.Clear()
            main.SalesToolStripMenuItem.PerformClick()
            Assert.True(Pump(3, Function() Global.DordaFen.My.MyProject.Forms.MainTransaction2.Visible))
            Assert.DoesNotContain("User Permission Blocked", Messages)
        Finally
            For i = 0 To labels.Length - 1 : labels(i).Text = before(i) : Next
            For Each f In Application.OpenForms.OfType(Of MainTransaction2)().ToList() : f.Close() : Next
            frm.Close()
        End Try
    End Sub

    ' L14: Administration > Update Data Entry > Update Statement Refer copies each voucher's
    ' reference into its ledger lines, a cash sale's three and then a credit sale's two.
    <Fact>
    Public Sub L14_VoucherReferencesGoIntoTheirLedgerLines()
        Dim main = OpenMain()
        Dim no = New Random().Next(800000, 899999)
        Dim refs = {Unique("PO"), Unique("PO")}
        For i = 0 To 1
            Exec("INSERT INTO TransactionSingleTBL (MSVoucherName, MSVoucherType, MSBranch, MSInvNo, MSReference) VALUES ('Sales', 'Sales', @b, @n, @r)", "@b", Branch, "@n", no + i, "@r", refs(i))
            For Each ledger In {"Sales", "Customer", "Cash"}.Take(3 - i)
                Exec("INSERT INTO LedgerMainTBL (LedVoucherName, LedVoucherType, LedBranch, LedVoucherNumber, LedLedgerName) VALUES ('Sales', 'Sales', @b, @n, @l)", "@b", Branch, "@n", no + i, "@l", ledger)
            Next
        Next
        main.UpdateStatementReferToolStripMenuItem1.PerformClick()
        Pump(1)
        Global.DordaFen.My.MyProject.Forms.UpdateReferFrm.Button2.PerformClick()
        Assert.Contains("Updated", Messages)
        For i = 0 To 1
            Assert.Equal(3 - i, CInt(Scalar("SELECT COUNT(*) FROM LedgerMainTBL WHERE LedVoucherName = 'Sales' AND LedVoucherNumber = @n AND LedChqNo = @r", "@n", no + i, "@r", refs(i))))
        Next
    End Sub

    ' L8: Administration > Repair DordaFen rebuilds one report title row for every branch, says so and
    ' ends the program. The end is kept from running: while the message is up (the catcher paused)
    ' a timer's exception stops the click. A timer whose tick threw ticks no more, and the handler's
    ' On Error runs the rebuild once more, so each throw arms a new timer first. The option files the
    ' repair rewrites are put back for the other tests.
    <Fact>
    Public Sub L8_RepairRebuildsTheReportTitles()
        Dim main = OpenMain()
        Dim other = Unique("Branch")
        Exec("INSERT INTO BranchHeadTbl (BranchName) VALUES (@b)", "@b", other)
        main.RepairDordaFenToolStripMenuItem.PerformClick()
        Pump(1)
        Dim options = ("MultiKOT EditableCost ByVoucher SectionChk1 SectionChk2 SectionChk3 SectionChk4 Section1Template Section1Printer Section2Template " &
                       "Section2Printer Section3Template Section3Printer Section4Template Section4Printer AccountsSummary").Split(" "c).
                      Select(Function(f) IO.Path.Combine(Global.DordaFen.My.MyProject.Application.Info.DirectoryPath, f & ".dll")).
                      ToDictionary(Function(f) f, Function(f) If(IO.File.Exists(f), IO.File.ReadAllText(f), Nothing))
        Dim answering = CType(AnswerYes(), Timer)
        answering.Stop()
        Dim boxes = Function() Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
        Dim timers As New List(Of Timer)
        Dim arm As Action = Nothing
        arm = Sub()
                  Dim t As New Timer With {.Interval = 50}
                  timers.Add(t)
                  AddHandler t.Tick, Sub()
                                         Dim box = boxes().LastOrDefault()
                                         If box Is Nothing Then Return
                                         t.Stop()
                                         arm()
                                         Throw New OperationCanceledException(CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box)))
                                     End Sub
                  t.Start()
              End Sub
        arm()
        Dim ex As Exception
        Try
            ex = Record.Exception(Sub() Global.DordaFen.My.MyProject.Forms.RepairDordafen.Button1.PerformClick())
        Finally
            timers.ForEach(Sub(x) x.Dispose())
            boxes().ForEach(Sub(b) b.Close())
            answering.Dispose()
            For Each o In options
                If o.Value Is Nothing Then IO.File.Delete(o.Key) Else IO.File.WriteAllText(o.Key, o.Value)
            Next
        End Try
        Assert.Equal("Successfully Repaird.", Assert.IsType(Of OperationCanceledException)(ex).Message)
        Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM BranchHeadTbl b WHERE (SELECT COUNT(*) FROM ReportTittle r WHERE r.RptBranch = b.BranchName) <> 1")))
        Assert.NotEqual(0, CInt(Scalar("SELECT COUNT(*) FROM ReportTittle WHERE RptBranch = @b", "@b", other)))
        Global.DordaFen.My.MyProject.Forms.RepairDordafen.Close()
    End Sub

    ' F3: Reports > Statement Of Accounts printed with the Standard template: the printed title
    ' and period are those of the statement shown, for one ledger and then for a second.
    <Fact>
    Public Sub F3_PrintedStatementHasItsOwnTitleAndPeriod()
        Dim main = OpenMain()
        Dim forms = Global.DordaFen.My.MyProject.Forms
        For n = 1 To 2
            Dim ledger = NewLedger("SOA Ledger", "Customer", "Sundry Debtors")
            AddLedgerLine("Sales", "Sales", n, Date.Today.AddDays(-n), ledger, 100D * n, 0D)
            AddLedgerLine("Journal", "Journal", n, Date.Today.AddDays(-n), ledger, 0D, 5D)
            main.AccountHeadReportToolStripMenuItem.PerformClick()
            Dim frm = forms.StatementOfAccSelectorFRm
            Pump(1)
            frm.LrdSrchTxt.Text = ledger
            frm.StartDate.Value = Date.Today.AddDays(-10 * n)
            Pump(0.5)
            frm.Button1.PerformClick()
            Dim st = forms.StandardStatement
            Assert.True(Pump(10, Function() Not st.showtimer.Enabled))
            ' The item details pass over the journal line, which has no item lines.
            GetType(LinkLabel).GetMethod("OnLinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(st.LinkLabel1, {New LinkLabelLinkClickedEventArgs(st.LinkLabel1.Links(0))})
            st.TemplateCmb.Text = "Standard"
            st.PrintBtn.PerformClick()
            Pump(0.5)
            Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM ReportTittle WHERE RptBranch = @b AND RptTittle = @t AND RptDateFrmAndTo = @d", "@b", Branch,
                                        "@t", st.MoveLbl.Text & " (Head : " & ledger & ")", "@d", st.StartDate.Text & " To " & st.EndDate.Text)))
            st.Close()
            frm.Close()
        Next
        forms.FinalAccountsFrm = Nothing
    End Sub

    ' L3: Settings > Application Settings: the decimals changed to 00 on the Company tab and saved with
    ' the General tab's Save are stored as "n2" in the company row the screen shows. The settings files
    ' the save writes and the row's decimals are put back for the other tests.
    <Fact>
    Public Sub L3_ApplicationSettingsSavesTheDecimalPlaces()
        KeepingSettingsFiles(Sub()
                                 Dim main = OpenMain()
                                 main.ApplicationSettingsToolStripMenuItem.PerformClick()
                                 Dim frm = Global.DordaFen.My.MyProject.Forms.ApplicationSettingsFrm
                                 Pump(2, Function() frm.Visible)
                                 Dim id = CType(frm.CompanyTBLBindingSource.Current, DataRowView)("ComID")
                                 Dim before = Scalar("SELECT ComDesimalPls FROM CompanyTBL WHERE ComID = @i", "@i", id)
                                 Try
                                     frm.CmbDesimal.SelectedItem = "00"
                                     frm.TabControl1.SelectedTab = frm.TabPage3
                                     Pump(0.3)
                                     WithoutRestart(Sub() Record.Exception(Sub() frm.Button19.PerformClick()))
                                     Assert.Equal("n2", Scalar("SELECT ComDesimalPls FROM CompanyTBL WHERE ComID = @i", "@i", id))
                                 Finally
                                     Exec("UPDATE CompanyTBL SET ComDesimalPls = @d WHERE ComID = @i", "@d", before, "@i", id)
                                     frm.Close()
                                 End Try
                             End Sub)
    End Sub
End Class
