' Opens the main window as Login02 does after a successful login (Login02.LoginBTN_Click). On this
' machine the licence check keeps login disabled, so the tests begin behind it: Form1 holds the
' connection, Login02 (its licence timer stopped, never shown) holds the branch, MdiMainFrm is shown.
Public Module MainWindow
    Public Function Open() As MdiMainFrm
        EnsureCompany()
        CatchMessages()
        Dim forms = Global.DordaFen.My.MyProject.Forms
        forms.Form1.DTConText.Text = ConnectionString
        forms.Login02.Timer1.Enabled = False
        forms.Login02.DTConText.Text = ConnectionString
        forms.Login02.BranchCombo.DataSource = Nothing
        forms.Login02.BranchCombo.Items.Add(Branch)
        forms.Login02.BranchCombo.SelectedIndex = 0
        Dim main = forms.MdiMainFrm
        main.Show()
        main.DTConText.Text = ConnectionString
        main.UserLBL.Text = User
        ' Login02 gives the group label the user's group; admin has none, so its own name.
        main.UsergroupLBL.Text = User
        main.PassLBL.Text = User
        main.branchlbl.Text = Branch
        main.UserRollLbl.Text = "Admin"
        main.InterFaceTxt.Text = "ERP"
        Pump(1)
        Return main
    End Function
End Module
