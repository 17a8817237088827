' Issue 28: group permissions take effect for a user of the group.
Public Class GroupsStatementsTests
    Inherits ReportsData

    ' L1: a group and a user of it made in User Accounts; the user logs in (Switch User). With the
    ' group's Sales View at Block the Sales voucher is refused, with Allow it opens, although the
    ' user's own rows allow it.
    <Fact>
    Public Sub L1_GroupsSalesViewRulesItsUsersSalesVoucher()
        Dim main = OpenMain()
        Dim forms = Global.DordaFen.My.MyProject.Forms
        Dim group = Unique("Group"), user = Unique("clerk").Replace(" ", "")
        main.UserAccountsToolStripMenuItem.PerformClick()
        Pump(1)
        Dim accounts = forms.UserAccount2
        accounts.UserGrpBtn.PerformClick()
        accounts.GroupNameTxt.Text = group
        accounts.GroupSaveBtn.PerformClick()
        accounts.NewUsr.PerformClick()
        accounts.NewUserBtn.PerformClick()
        accounts.UnameTxt.Text = user
        accounts.PassTxt.Text = "pw"
        accounts.pintxt.Text = "4444"
        accounts.BranchTxt.Text = Branch
        accounts.RollTxt.SelectedItem = "User"
        accounts.BranchAccCmb.Text = "All Branches"
        accounts.UserGroupLBL.SelectedIndex = accounts.UserGroupLBL.FindStringExact(group)
        accounts.SvBtn.PerformClick()
        forms.UserAccount2.Close()
        ' The group's Sales row as the permission page stores an unticked View ("Block"); its check
        ' boxes can't be clicked to it under Mono yet.
        Exec("UPDATE UsrPrmiss SET PView = 'Block' WHERE PerUserName = @g AND PVoucher = 'Sales'", "@g", group)

        main.SwitchUserToolStripMenuItem.PerformClick()
        Dim relogin = forms.ReLoginFrm
        Assert.True(Pump(3, Function() relogin.Visible))
        relogin.TextBox1.Text = user
        relogin.TextBox2.Text = "pw"
        relogin.LoginBTN.PerformClick()
        Pump(0.5)
        Assert.Equal(group, main.UsergroupLBL.Text)
        Messages.Clear()
        main.SalesToolStripMenuItem.PerformClick()
        Assert.True(Pump(5, Function() Messages.Contains("User Permission Blocked")), String.Join("|", Messages))
        Assert.False(forms.MainTransaction2.Visible)

        Exec("UPDATE UsrPrmiss SET PView = 'Allow' WHERE PerUserName = @g AND PVoucher = 'Sales'", "@g", group)
        Messages.Clear()
        main.SalesToolStripMenuItem.PerformClick()
        Dim voucher = forms.MainTransaction2
        Pump(3)
        Assert.DoesNotContain("User Permission Blocked", Messages)
        Assert.True(voucher.Visible)
        Assert.Equal("Sales", voucher.TittleHead.Text)
        voucher.Close()
        Pump(0.5)
    End Sub
End Class
