' Code-behind for a user-account form that edits user records and per-group permission rows held
' in DordaFenDBDataSet. Typing in UnameTxt filters UserAcc2BindingSource1 to that exact user name
' and gates SvBtn, while the login-computer combo boxes keep the allowed-PC text boxes in step
' with the chosen mode. ListBox1 picks a permission category, which filters one of four UsrPrmiss
' binding sources by the current group and a PerType. Each save button commits its own source, and
' all four then write through the one shared UsrPrmissTableAdapter. EditBtn saves every table
' through TableAdapterManager and then rebuilds the whole form from scratch.
Partial Public Class UserAccount2
    Inherits System.Windows.Forms.Form

    Private Sub UnameTxt_TextChanged(sender As Object, e As EventArgs) Handles UnameTxt.TextChanged
        ' Doubling single quotes keeps a name valid inside the filter literal: O'Neil becomes
        ' 'O''Neil'. Without this, a quote would end the string early and break the filter
        ' expression.
        UserAcc2BindingSource1.Filter = "UserName ='" & Replace(UnameTxt.Text, "'", "''") & "'"
        ' When the typed name equals UserNameTextBox's text, the box turns pink and SvBtn is
        ' disabled. Any other text, including an empty box, turns it white and enables SvBtn
        ' again.
        If UnameTxt.Text = UserNameTextBox.Text Then
            UnameTxt.BackColor = Color.LightPink
            SvBtn.Enabled = False
        Else
            UnameTxt.BackColor = Color.White
            SvBtn.Enabled = True
        End If
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub PermiBtn_Click(sender As Object, e As EventArgs) Handles PermiBtn.Click
        TabControl2.SelectedTab = TabPage9
        ' Only the exact text "Allow to login any computer" counts as unrestricted. Any other
        ' stored value, including an empty one, selects the specified-computer mode and leaves
        ' AllowedPCTextBox editable.
        If AllowedPCTextBox.Text = "Allow to login any computer" Then
            ComboBox3.Text = "Allow to login any computer"
            AllowedPCTextBox.Enabled = False
        Else
            ComboBox3.Text = "Allow to login specified computer"
            AllowedPCTextBox.Enabled = True
        End If
    End Sub

    Private Sub NewUsr_Click(sender As Object, e As EventArgs) Handles NewUsr.Click
        TabControl3.SelectedTab = TabPage10
        ' A new user starts in unrestricted mode, using the same text that
        ' ComboBox2_SelectedIndexChanged tests for.
        ComboBox2.Text = "Allow to login any computer"
    End Sub

    Private Sub SavBtn_Click(sender As Object, e As EventArgs) Handles SavBtn.Click

        ' The order matters. Validate commits the focused control's edit, EndEdit pushes the
        ' current row into the dataset, and Update then writes every changed row in the adapter's
        ' table. That includes rows that are not visible through this button's source, because all
        ' four permission sources share this adapter.
        Me.Validate()
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)
        MsgBox("Saved")

    End Sub

    Private Sub TabPage2_Click(sender As Object, e As EventArgs) Handles TabPage2.Click

    End Sub

    Private Sub ListBox1_SelectedIndexChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub ListBox1_Enter(sender As Object, e As EventArgs)

    End Sub

    Private Sub JournalSaveBtn_Click(sender As Object, e As EventArgs) Handles JournalSaveBtn.Click
        Me.Validate()
        ' UsrPrmissBindingSource1 is the source that the Journal Permissions entry filters.
        Me.UsrPrmissBindingSource1.EndEdit()

        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)

        MsgBox("Saved")
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged

    End Sub


    Private Sub DashSaveBtn_Click(sender As Object, e As EventArgs) Handles DashSaveBtn.Click
        Me.Validate()
        ' UsrPrmissBindingSource2 backs most ListBox1 entries, so this save covers whichever of
        ' those categories is currently filtered.
        Me.UsrPrmissBindingSource2.EndEdit()
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)
        MsgBox("Saved")
    End Sub

    Private Sub EditBtn_Click(sender As Object, e As EventArgs) Handles EditBtn.Click


        ' All four fields must be non-empty before anything is written. Otherwise nothing is saved
        ' and only the message appears.
        If UserNameTextBox1.Text <> "" And PasswordTextBox.Text <> "" And UsrBranchComboBox.Text <> "" And UserRollComboBox.Text <> "" Then
            Me.Validate()
            Me.UserAcc2BindingSource.EndEdit()
            ' UpdateAll writes changes for every table the manager covers, not only the user
            ' table.
            Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)
            ' Disposing a control removes it from Controls and shifts later indexes down. Counting
            ' down from the end keeps each remaining index valid. Clear then empties whatever is
            ' left before InitializeComponent recreates the designer controls.
            For idx As Integer = Controls.Count - 1 To 0 Step -1
                Controls(idx).Dispose()
            Next
            Controls.Clear()
            InitializeComponent()
            ' The load handler is run again so the new controls and data sources are filled the
            ' way they are at form start.
            Call UserAccount2_Load(e, e)
            ' After the rebuild, RectangleShape2 is sized and placed to cover the whole form.
            RectangleShape2.Width = Me.Width
            RectangleShape2.Height = Me.Height
            RectangleShape2.Left = 0
            RectangleShape2.Top = 0
        Else
            MsgBox("Please Fill Compleatly.")

        End If

    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox2.SelectedIndexChanged
        ' On the new-user page, choosing the specified-computer mode puts the placeholder
        ' "Computer Name Here" into PcnameTXT for the user to overwrite.
        If ComboBox2.Text = "Allow to login any computer" Then
            PcnameTXT.Text = "Allow to login any computer"
            PcnameTXT.Enabled = False
        Else
            PcnameTXT.Text = "Computer Name Here"
            PcnameTXT.Enabled = True

        End If
    End Sub

    Private Sub ComboBox3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox3.SelectedIndexChanged
        ' Unlike ComboBox2, the specified-computer branch leaves AllowedPCTextBox's text as it is,
        ' so a stored computer name survives and can be edited.
        If ComboBox3.Text = "Allow to login any computer" Then
            AllowedPCTextBox.Text = "Allow to login any computer"
            AllowedPCTextBox.Enabled = False
        Else
            AllowedPCTextBox.Enabled = True
        End If
    End Sub

    Private Sub AllowedPCTextBox1_TextChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub ListBox1_SelectedIndexChanged_1(sender As Object, e As EventArgs) Handles ListBox1.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Each entry opens a tab and filters one permission source to the selected group (column
    ''' 0 of the group grid beside the list) and a single PerType. The entry text and the PerType value can differ, for example
    ''' "Report Permissions" filters on "Reports". This needs a current group row. Entries without a
    ''' matching branch do nothing.
    ''' </summary>
    Private Sub ListBox1_Click(sender As Object, e As EventArgs) Handles ListBox1.Click
        ' Each entry is tested in its own If. Because the entry texts are distinct, at most one
        ' branch runs per click.
        If ListBox1.Text = "Voucher Permissions" Then
            TabControl1.SelectedTab = TabPage1
            ' Voucher rows use UsrPrmissBindingSource and are saved by SavBtn. If the current
            ' group cell holds Admin, the filter becomes "PerUserName = 'Admin'and PerType
            ' ='Vouchers'".
            UsrPrmissBindingSource.Filter = "PerUserName = '" & UserGroup_TBLDataGridView.CurrentRow.Cells(0).Value & "'" + "and PerType ='" + "Vouchers" + "'"

        End If

        If ListBox1.Text = "Journal Permissions" Then
            TabControl1.SelectedTab = TabPage3
            UsrPrmissBindingSource1.Filter = "PerUserName = '" & UserGroup_TBLDataGridView.CurrentRow.Cells(0).Value & "'" + "and PerType ='" + "Journal" + "'"


        End If

        If ListBox1.Text = "DashBoard Permissions" Then

            ' Most entries share the DashBoard page and UsrPrmissBindingSource2, so their rows are saved by
            ' DashSaveBtn.
            TabControl1.SelectedTab = TabPage4
            UsrPrmissBindingSource2.Filter = "PerUserName = '" & UserGroup_TBLDataGridView.CurrentRow.Cells(0).Value & "'" + "and PerType ='" + "DashBoard" + "'"

        End If

        If ListBox1.Text = "Other Permissions" Then

            TabControl1.SelectedTab = TabPage4
            UsrPrmissBindingSource2.Filter = "PerUserName = '" & UserGroup_TBLDataGridView.CurrentRow.Cells(0).Value & "'" + "and PerType ='" + "Other Permissions" + "'"

        End If
        If ListBox1.Text = "Report Permissions" Then

            TabControl1.SelectedTab = TabPage4
            UsrPrmissBindingSource2.Filter = "PerUserName = '" & UserGroup_TBLDataGridView.CurrentRow.Cells(0).Value & "'" + "and PerType ='" + "Reports" + "'"

        End If

        If ListBox1.Text = "Analysis Permissions" Then

            TabControl1.SelectedTab = TabPage4
            UsrPrmissBindingSource2.Filter = "PerUserName = '" & UserGroup_TBLDataGridView.CurrentRow.Cells(0).Value & "'" + "and PerType ='" + "Analysis" + "'"

        End If

        If ListBox1.Text = "Tax Report Permissions" Then

            TabControl1.SelectedTab = TabPage4
            UsrPrmissBindingSource2.Filter = "PerUserName = '" & UserGroup_TBLDataGridView.CurrentRow.Cells(0).Value & "'" + "and PerType ='" + "Tax Report" + "'"

        End If

        If ListBox1.Text = "Accounts Report Permissions" Then

            TabControl1.SelectedTab = TabPage4
            UsrPrmissBindingSource2.Filter = "PerUserName = '" & UserGroup_TBLDataGridView.CurrentRow.Cells(0).Value & "'" + "and PerType ='" + "Accounts" + "'"

        End If

        If ListBox1.Text = "Tools Permissions" Then

            TabControl1.SelectedTab = TabPage4
            UsrPrmissBindingSource2.Filter = "PerUserName = '" & UserGroup_TBLDataGridView.CurrentRow.Cells(0).Value & "'" + "and PerType ='" + "Tools" + "'"

        End If
        If ListBox1.Text = "Apps Permissions" Then

            TabControl1.SelectedTab = TabPage4
            UsrPrmissBindingSource2.Filter = "PerUserName = '" & UserGroup_TBLDataGridView.CurrentRow.Cells(0).Value & "'" + "and PerType ='" + "Apps" + "'"

        End If
        If ListBox1.Text = "Head Permissions" Then

            ' TabPage6 is reached only from this entry.
            TabControl1.SelectedTab = TabPage6
            UsrPrmissBindingSource3.Filter = "PerUserName = '" & UserGroup_TBLDataGridView.CurrentRow.Cells(0).Value & "'" + "and PerType ='" + "Head Permissions" + "'"

        End If

        If ListBox1.Text = "Project Management Permissions" Then

            TabControl1.SelectedTab = TabPage4
            UsrPrmissBindingSource2.Filter = "PerUserName = '" & UserGroup_TBLDataGridView.CurrentRow.Cells(0).Value & "'" + "and PerType ='" + "Project Management" + "'"

        End If
        If ListBox1.Text = "Net Profit Analysis" Then

            TabControl1.SelectedTab = TabPage4
            ' Here the PerType value is the same text as the list entry, just as it is for
            ' Supervisory Permissions below.
            UsrPrmissBindingSource2.Filter = "PerUserName = '" & UserGroup_TBLDataGridView.CurrentRow.Cells(0).Value & "'" + "and PerType ='" + "Net Profit Analysis" + "'"

        End If
        If ListBox1.Text = "Supervisory Permissions" Then

            TabControl1.SelectedTab = TabPage4
            UsrPrmissBindingSource2.Filter = "PerUserName = '" & UserGroup_TBLDataGridView.CurrentRow.Cells(0).Value & "'" + "and PerType ='" + "Supervisory Permissions" + "'"

        End If
    End Sub

    ''' <summary>
    ''' Saves through UsrPrmissBindingSource3, the source used for Head Permissions on the Heads page.
    ''' </summary>
    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        Me.Validate()
        Me.UsrPrmissBindingSource3.EndEdit()
        ' The shared adapter writes all pending permission changes, not only the Head Permissions
        ' rows.
        Me.UsrPrmissTableAdapter.Update(Me.DordaFenDBDataSet)
        MsgBox("Saved")

    End Sub
End Class
