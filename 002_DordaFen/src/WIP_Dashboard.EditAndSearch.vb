' Handles the project dashboard's edit and search actions. The edit button is for admins only: it
' opens the edit form and copies the selected grid row into its fields by column position. Each
' search button runs one filtered fill of a table adapter into the shared dataset. The link label
' reloads every project. Query errors are caught and shown as a message instead of being raised,
' and only the full reload sets the adapter's connection string, taking it from a text box on
' Form1.
Imports System.Data.SqlClient
Namespace Global.DordaFen
Partial Public Class WIP_Dashboard
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Access depends on the main MDI form's role label reading exactly Admin, so any other text,
    ''' including a different letter case, gets the refusal message.
    ''' </summary>
    Private Sub EditBtn_Click(sender As Object, e As EventArgs) Handles EditBtn.Click
        If MdiMainFrm.UserRollLbl.Text = "Admin" Then
            ' With no current row there is nothing to copy, so the handler stops before the edit
            ' form opens.
            If ProjectHeadDataGridView.CurrentRow Is Nothing Then Exit Sub
            EditProject.MdiParent = MdiMainFrm
            ' The form is shown before its fields are set, so the values copied below replace
            ' anything its own load step filled in.
            EditProject.Show()
            ' Cells are read by index, not by column name, so these lines depend on the grid's
            ' column order, and reordering the columns would put values in the wrong boxes.
            ' Convert.ToString turns DBNull into an empty string.
            EditProject.ProjectNoTxt.Text = ProjectHeadDataGridView.CurrentRow.Cells(0).Value
            EditProject.JobRefNoTXT.Text = Convert.ToString(ProjectHeadDataGridView.CurrentRow.Cells(1).Value)
            EditProject.ProjectNameTxt.Text = Convert.ToString(ProjectHeadDataGridView.CurrentRow.Cells(2).Value)
            EditProject.CustomerNameTxt.Text = Convert.ToString(ProjectHeadDataGridView.CurrentRow.Cells(3).Value)
            EditProject.TempCustomerName.Text = Convert.ToString(ProjectHeadDataGridView.CurrentRow.Cells(3).Value)
            EditProject.CustomerContactTxt.Text = Convert.ToString(ProjectHeadDataGridView.CurrentRow.Cells(4).Value)
            EditProject.CustomerAddress.Text = Convert.ToString(ProjectHeadDataGridView.CurrentRow.Cells(9).Value)
            EditProject.ProjectLocationTxt.Text = Convert.ToString(ProjectHeadDataGridView.CurrentRow.Cells(10).Value)
            ' Date pickers cannot take DBNull, so each date is set only when its cell holds a
            ' value; otherwise the picker keeps the date it already had.
            If Not IsDBNull(ProjectHeadDataGridView.CurrentRow.Cells(11).Value) Then EditProject.StartDtTxt.Value = ProjectHeadDataGridView.CurrentRow.Cells(11).Value
            If Not IsDBNull(ProjectHeadDataGridView.CurrentRow.Cells(12).Value) Then EditProject.EndDtTxt.Value = ProjectHeadDataGridView.CurrentRow.Cells(12).Value
            EditProject.ProjectRefTxt.Text = Convert.ToString(ProjectHeadDataGridView.CurrentRow.Cells(13).Value)
            ' Columns are not copied in index order: 6, 15, 14, 7 and 8 come after 13, and column
            ' 5 is never read.
            EditProject.SupervoicerTxt.Text = Convert.ToString(ProjectHeadDataGridView.CurrentRow.Cells(6).Value)
            EditProject.EstimatedAmtTxt.Text = Convert.ToString(ProjectHeadDataGridView.CurrentRow.Cells(15).Value)
            EditProject.ProjectDescripTxt.Text = Convert.ToString(ProjectHeadDataGridView.CurrentRow.Cells(14).Value)
            EditProject.AssignedPersTxt.Text = Convert.ToString(ProjectHeadDataGridView.CurrentRow.Cells(7).Value)
            EditProject.ProjectStatusComboBox.Text = Convert.ToString(ProjectHeadDataGridView.CurrentRow.Cells(8).Value)
            EditProject.Custom1Txt.Text = Convert.ToString(ProjectHeadDataGridView.CurrentRow.Cells(16).Value)
            EditProject.Custom2Txt.Text = Convert.ToString(ProjectHeadDataGridView.CurrentRow.Cells(17).Value)
            EditProject.Custom3Txt.Text = Convert.ToString(ProjectHeadDataGridView.CurrentRow.Cells(18).Value)
            EditProject.Custom4Txt.Text = Convert.ToString(ProjectHeadDataGridView.CurrentRow.Cells(19).Value)
            EditProject.Custom5Txt.Text = Convert.ToString(ProjectHeadDataGridView.CurrentRow.Cells(20).Value)


        Else
            MsgBox("Admin Only.")
        End If


    End Sub

    Private Sub FillByStatusBranchWIPCategoryToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByStatusBranchWIPCategoryToolStripButton.Click
        Try
            ' Each search replaces the rows of the shared ProjectHead table with its query result.
            ' This one filters by the status, branch and WIP category typed into the tool strip
            ' boxes.
            Me.ProjectHeadTableAdapter.FillByStatusBranchWIPCategory(Me.DordaFenDBDataSet.ProjectHead, ProjectStatusToolStripTextBox1.Text, ProjBranchToolStripTextBox1.Text, ProjectWIPCategoryToolStripTextBox.Text)
        Catch ex As System.Exception
            ' Any query error, such as a failed connection, is shown to the user and goes no
            ' further.
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub LinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        ' Rebinding the grid to the full ProjectHead table and filling it with no filter undoes
        ' any earlier search.
        ProjectHeadDataGridView.DataSource = DordaFenDBDataSet.ProjectHead
        ' The connection string is set before Fill, so the reload uses whatever database Form1's
        ' box names at that moment.
        ProjectHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text

        ProjectHeadTableAdapter.Fill(DordaFenDBDataSet.ProjectHead)
    End Sub

    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        SearchText2.Focus()
        ' The timer turns itself off on its first tick, so the focus moves once each time the
        ' timer is enabled.
        Timer2.Enabled = False
    End Sub

    Private Sub FillByProjectCustomerToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByProjectCustomerToolStripButton.Click
        Try
            Me.ProjectHeadTableAdapter.FillByProjectCustomer(Me.DordaFenDBDataSet.ProjectHead, ProjectCustomerToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub FillByProjectCustomerMobileToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByProjectCustomerMobileToolStripButton.Click
        Try
            Me.ProjectHeadTableAdapter.FillByProjectCustomerMobile(Me.DordaFenDBDataSet.ProjectHead, ProjectCustomerMobileToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub FillByProjectRefNoToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByProjectRefNoToolStripButton.Click
        Try
            Me.ProjectHeadTableAdapter.FillByProjectRefNo(Me.DordaFenDBDataSet.ProjectHead, ProjectRefNoToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub FillByVBToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByVBToolStripButton.Click
        Try
            ' CType runs before the query, so empty or non-numeric text throws here and the Catch
            ' below shows the message.
            Me.ProjectHeadTableAdapter.FillByVB(Me.DordaFenDBDataSet.ProjectHead, New System.Nullable(Of Integer)(CType(ProjVcNoToolStripTextBox.Text, Integer)), ProjBranchToolStripTextBox2.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub FillByWIPNoBranchToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByWIPNoBranchToolStripButton.Click
        Try
            ' Unlike the other searches, this one fills the WIPNotes table through its own
            ' adapter, filtered by note number and branch.
            Me.WIPNotesTableAdapter.FillByWIPNoBranch(Me.DordaFenDBDataSet.WIPNotes, WIPNoteNoToolStripTextBox.Text, WIPNoteBranchToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub
End Class
End Namespace
