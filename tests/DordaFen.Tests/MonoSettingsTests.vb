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
End Class
