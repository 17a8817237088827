' The new-project form (NewProject), opened from Tools > Project Management > New as a
' user does.
Public Class NewProjectTests

    ' J5: the user fills in a new project and saves it; the project is written to ProjectHead under
    ' the number the form proposed, as a pending project of the branch, whose counter moves on.
    <Fact>
    Public Sub J5_NewProjectSavesTheProjectUnderTheProposedNumber()
        Dim main = ReportsData.OpenMain()
        Dim name = ReportsData.Unique("J5N Works")
        Dim customer = ReportsData.Unique("J5N Customer")
        main.ProjectManagementToolStripMenuItem.PerformClick()
        Dim dash = Global.DordaFen.My.MyProject.Forms.ProjectDashboard
        Pump(5, Function() Not dash.Timer1.Enabled)
        dash.NewBtn.PerformClick()
        Dim form = Global.DordaFen.My.MyProject.Forms.NewProject
        Pump(5, Function() form.Visible AndAlso form.ProjectNoTxt.Text <> "")
        Dim proposed = CInt(form.ProjectNoTxt.Text)
        Dim counter = Function() Convert.ToString(ReportsData.Scalar("SELECT LastINVNo FROM VoucherSettingTBL WHERE VoucherName = 'Project' AND VoucherBranch = @b", "@b", Branch))
        Assert.Equal(CInt(Val(counter())) + 1, proposed)
        Type(form.ProjectNameTxt, name)
        Type(form.CustomerNameTxt, customer)
        Type(form.CustomerAddress, "Site Road 7")
        Type(form.CustomerContactTxt, "555 0107")
        Type(form.ProjectLocationTxt, "North Yard")
        Type(form.EstimatedAmtTxt, "1250.5")
        Type(form.SupervoicerTxt, "Sam")
        Type(form.ProjectDescripTxt, "Fence and gate")
        form.SaveAndClose.PerformClick()
        Pump(5, Function() Not form.Visible)
        Dim row = VTable("SELECT ProjVcNo, ProjectCustomer, ProjectCustomerAddress, ProjectCustomerMobile, ProjectLocation, ProjectStatus, ProjectEstimatedAmount, ProjectSupervaisor, ProjectDetails FROM ProjectHead WHERE ProjectDescription = @p0 AND ProjBranch = @p1", name, Branch).Rows.Cast(Of DataRow)().Single()
        Assert.Equal(proposed, CInt(row("ProjVcNo")))
        ' The branch's project counter (the 'Project' voucher setting the update wrote) moved on, so
        ' the next project gets the next number.
        Assert.Equal(CStr(proposed), counter())
        Assert.Equal(customer, row("ProjectCustomer"))
        Assert.Equal("Site Road 7", row("ProjectCustomerAddress"))
        Assert.Equal("555 0107", row("ProjectCustomerMobile"))
        Assert.Equal("North Yard", row("ProjectLocation"))
        Assert.Equal("Pending", row("ProjectStatus"))
        Assert.Equal(1250.5D, CDec(row("ProjectEstimatedAmount")))
        Assert.Equal("Sam", row("ProjectSupervaisor"))
        Assert.Equal("Fence and gate", row("ProjectDetails"))
        Assert.Empty(Messages)
        Assert.DoesNotContain(Errors, Function(x) Convert.ToString(x.StackTrace).Contains("NewProject") OrElse Convert.ToString(x.StackTrace).Contains("ActivateChild"))
        dash.Close()
    End Sub

    ' J5: an estimated amount typed as text that is not a number becomes 0 when the user leaves the
    ' box, and the project saves with an estimate of 0.
    <Fact>
    Public Sub J5_NonNumericEstimateIsSavedAsZero()
        Dim main = ReportsData.OpenMain()
        Dim name = ReportsData.Unique("J5T Works")
        main.ProjectManagementToolStripMenuItem.PerformClick()
        Dim dash = Global.DordaFen.My.MyProject.Forms.ProjectDashboard
        Pump(5, Function() Not dash.Timer1.Enabled)
        dash.NewBtn.PerformClick()
        Dim form = Global.DordaFen.My.MyProject.Forms.NewProject
        Pump(5, Function() form.Visible AndAlso form.ProjectNoTxt.Text <> "")
        Type(form.ProjectNameTxt, name)
        Type(form.CustomerNameTxt, ReportsData.Unique("J5T Customer"))
        Type(form.CustomerAddress, "Site Road 9")
        form.EstimatedAmtTxt.Focus()
        Type(form.EstimatedAmtTxt, "about 500")
        form.SupervoicerTxt.Focus()
        Pump(0.3)
        Assert.DoesNotContain(Errors, Function(x) Convert.ToString(x.StackTrace).Contains("NewProject"))
        Assert.True(IsNumeric(form.EstimatedAmtTxt.Text))
        form.SaveAndClose.PerformClick()
        Pump(5, Function() Not form.Visible)
        Assert.Equal(0D, CDec(ReportsData.Scalar("SELECT ProjectEstimatedAmount FROM ProjectHead WHERE ProjectDescription = @p0", "@p0", name)))
        Assert.Equal(1, CInt(ReportsData.Scalar("SELECT COUNT(*) FROM ProjectItemHead WHERE ProjectDescription = @p0", "@p0", name)))
        dash.Close()
    End Sub
End Class
