' Issue 20: settings, admin and report screens whose code writes bound boxes or grid rows, run
' from their menus under Mono (users and permissions, statement references, repair, statement print).
Public Class MonoSettingsTests
    Inherits ReportsData

    ' L1: Administration > User Accounts: a new group and a new user of that group each get the
    ' default permission list under their own name, and the user keeps the group chosen for it.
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
        Global.DordaFen.My.MyProject.Forms.UserAccount2.Close()
    End Sub

    ' L14: Administration > Update Data Entry > Update Statement Refer copies each voucher's
    ' reference into its ledger lines.
    <Fact>
    Public Sub L14_VoucherReferencesGoIntoTheirLedgerLines()
        Dim main = OpenMain()
        Dim no = New Random().Next(800000, 899999)
        Dim refs = {Unique("PO"), Unique("PO")}
        For i = 0 To 1
            Exec("INSERT INTO TransactionSingleTBL (MSVoucherName, MSVoucherType, MSBranch, MSInvNo, MSReference) VALUES ('Sales', 'Sales', @b, @n, @r)", "@b", Branch, "@n", no + i, "@r", refs(i))
            For Each ledger In {"Cash", "Sales"}
                Exec("INSERT INTO LedgerMainTBL (LedVoucherName, LedVoucherType, LedBranch, LedVoucherNumber, LedLedgerName) VALUES ('Sales', 'Sales', @b, @n, @l)", "@b", Branch, "@n", no + i, "@l", ledger)
            Next
        Next
        main.UpdateStatementReferToolStripMenuItem1.PerformClick()
        Pump(1)
        Global.DordaFen.My.MyProject.Forms.UpdateReferFrm.Button2.PerformClick()
        Assert.Contains("Updated", Messages)
        For i = 0 To 1
            Assert.Equal(2, CInt(Scalar("SELECT COUNT(*) FROM LedgerMainTBL WHERE LedVoucherName = 'Sales' AND LedVoucherNumber = @n AND LedChqNo = @r", "@n", no + i, "@r", refs(i))))
        Next
    End Sub
End Class
