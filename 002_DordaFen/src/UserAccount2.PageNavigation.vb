Namespace Global.DordaFen
Partial Public Class UserAccount2
    Inherits System.Windows.Forms.Form

    ' Pages of the 002 layout: TabControl3 holds Main Home (TabPage5), User Groups (TabPage12),
    ' the users page (TabPage10, with TabControl2: Home TabPage2, User Creation TabPage7, Edit User
    ' TabPage9) and the group permissions page (TabPage11, with TabControl1: Vouchers TabPage1,
    ' Journals TabPage3, DashBoard and the other shared kinds TabPage4, Heads TabPage6).

    ''' <summary>
    ''' The back buttons of the user groups page, the users home page and the four permission pages
    ''' all return to Main Home.
    ''' </summary>
    Private Sub BackToMainHome_Click(sender As Object, e As EventArgs) Handles BackToHome.Click, BackBtn2.Click, BackPerBtn.Click, BackJ.Click, BackD.Click, BackH.Click
        TabControl3.SelectedTab = TabPage5
    End Sub

    ''' <summary>
    ''' User Creation and Edit User go back to the users home page.
    ''' </summary>
    Private Sub BackToUsersHome_Click(sender As Object, e As EventArgs) Handles BackBtn1.Click, BackBtn3.Click
        TabControl2.SelectedTab = TabPage2
    End Sub

    Private Sub UserGrpBtn_Click(sender As Object, e As EventArgs) Handles UserGrpBtn.Click
        TabControl3.SelectedTab = TabPage12
    End Sub

    Private Sub PermissionsBTN_Click(sender As Object, e As EventArgs) Handles PermissionsBTN.Click
        TabControl3.SelectedTab = TabPage11
    End Sub

    ''' <summary>
    ''' Opens User Creation with empty name, password and pin, and the computer restriction set to
    ''' any computer as in NewUsr_Click.
    ''' </summary>
    Private Sub NewUserBtn_Click(sender As Object, e As EventArgs) Handles NewUserBtn.Click
        TabControl2.SelectedTab = TabPage7
        UnameTxt.Text = ""
        PassTxt.Text = ""
        pintxt.Text = ""
        ComboBox2.Text = "Allow to login any computer"
    End Sub

    ''' <summary>
    ''' Saves the group named in GroupNameTxt through its adapter, then CreateVoucherData writes the
    ''' group's default permissions and rebuilds the form.
    ''' </summary>
    Private Sub GroupSaveBtn_Click(sender As Object, e As EventArgs) Handles GroupSaveBtn.Click
        If GroupNameTxt.Text.Trim = "" Then
            MsgBox("Please Fill Compleatly.")
            Exit Sub
        End If
        SelectNewRow(UserGroup_TBLDataGridView, Me.UserGroupTBLBindingSource.AddNew())
        CType(Me.UserGroupTBLBindingSource.Current, DataRowView)("GroupName") = GroupNameTxt.Text.Trim
        Me.Validate()
        Me.UserGroupTBLBindingSource.EndEdit()
        Me.UserGroup_TBLTableAdapter.Update(Me.DordaFenDBDataSet)
        CreateVoucherData()
    End Sub

    ''' <summary>
    ''' Shows the permissions of the group in the entered row for the category chosen in ListBox1,
    ''' with the same category, page and PerType pairs as UserAcc2DataGridView_CellEnter.
    ''' </summary>
    Private Sub UserGroup_TBLDataGridView_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles UserGroup_TBLDataGridView.CellEnter, UserGroup_TBLDataGridView.CellContentClick
        If e.RowIndex < 0 Then Exit Sub
        Dim filter As String = "PerUserName = '" & Replace(UserGroup_TBLDataGridView.Rows(e.RowIndex).Cells(0).Value & "", "'", "''") & "' and PerType ='"
        Dim perType As String = ""
        Select Case ListBox1.Text
            Case "Voucher Permissions"
                TabControl1.SelectedTab = TabPage1
                UsrPrmissBindingSource.Filter = filter & "Vouchers'"
            Case "Journal Permissions"
                TabControl1.SelectedTab = TabPage3
                UsrPrmissBindingSource1.Filter = filter & "Journal'"
            Case "Head Permissions"
                TabControl1.SelectedTab = TabPage6
                UsrPrmissBindingSource3.Filter = filter & "Head Permissions'"
            Case "DashBoard Permissions" : perType = "DashBoard"
            Case "Other Permissions" : perType = "Other Permissions"
            Case "Report Permissions" : perType = "Reports"
            Case "Analysis Permissions" : perType = "Analysis"
            Case "Tax Report Permissions" : perType = "Tax Report"
            Case "Accounts Report Permissions" : perType = "Accounts"
            Case "Tools Permissions" : perType = "Tools"
            Case "Apps Permissions" : perType = "Apps"
            Case "Project Management Permissions" : perType = "Project Management"
            Case "Net Profit Analysis" : perType = "Net Profit Analysis"
            Case "Supervisory Permissions" : perType = "Supervisory Permissions"
        End Select
        If perType <> "" Then
            TabControl1.SelectedTab = TabPage4
            UsrPrmissBindingSource2.Filter = filter & perType & "'"
        End If
    End Sub

End Class
End Namespace
