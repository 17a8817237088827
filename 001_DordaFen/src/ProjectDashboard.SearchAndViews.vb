' Holds the project dashboard's search and navigation handlers, which fill the ProjectHead table
' of the form's dataset through its table adapter and open other forms for the selected project.
' The main search picks a fill query from the mode combo box and always limits rows to the branch
' shown on the main frame. SelectionLbl decides whether a status filter is added. Each guarded
' action first looks up the user's permission for a named action in UsrPrmiss, using the shared
' con21/cmd21 pair and the newpermission label as scratch storage. It then checks that a project
' is selected before it fills and shows the target form.
Imports System.Data.SqlClient
Imports System.IO
Imports System.Net.Mail


Partial Public Class ProjectDashboard
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Nothing is done while typing, so the search runs only when SearchBtnn is clicked.
    ''' </summary>
    Private Sub SearchText2_TextChanged(sender As Object, e As EventArgs) Handles SearchText2.TextChanged

    End Sub

    ''' <summary>
    ''' Each mode is a separate If block rather than ElseIf, but the mode strings differ, so at most
    ''' one query runs. If the combo text matches none of them, no query runs and the grid keeps its
    ''' previous rows. SelectionLbl "All" chooses the branch-only query. Any other text is passed as
    ''' the status parameter.
    ''' </summary>
    Private Sub SearchBtnn_Click(sender As Object, e As EventArgs) Handles SearchBtnn.Click
        ' An empty search box does nothing at all, and focus is not moved either.
        If Not SearchText2.Text = "" Then

            ' CType to Integer throws on text that is not a whole number; the error is shown as a
            ' message. For example, "12a" cannot be converted, but "0012" becomes 12.
            If ItemSearchModeComboBox.Text = "Project No Search" Then
                ' Only this mode is wrapped in Try, so a failed fill in any of the text modes
                ' below is not caught in this method.
                Try
                If SelectionLbl.Text = "All" Then

                    ' The adapter's connection string is copied from Form1's setting before every
                    ' fill, so each search uses whatever database that text currently names.
                    Me.ProjectHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    ' The converted number is wrapped in Nullable(Of Integer) to match the
                    ' adapter's parameter type. A successful conversion always gives a value, so
                    ' null is never sent from here.
                    Me.ProjectHeadTableAdapter.FillByProjVcNoProjBranchEquel(Me.DordaFenDBDataSet.ProjectHead, New System.Nullable(Of Integer)(CType(SearchText2.Text, Integer)), MdiMainFrm.branchlbl.Text)
                Else
                    Me.ProjectHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    ' Same number lookup with a third parameter: the SelectionLbl text, used as
                    ' the project status to match.
                    Me.ProjectHeadTableAdapter.FillByProjVcNoProjBranchProjectStatus(Me.DordaFenDBDataSet.ProjectHead, New System.Nullable(Of Integer)(CType(SearchText2.Text, Integer)), MdiMainFrm.branchlbl.Text, SelectionLbl.Text)
                End If
                Catch ex As System.Exception
                    System.Windows.Forms.MessageBox.Show(ex.Message)
                End Try
            End If


            ' The text modes pass the search text exactly as typed. Whether matching is exact or
            ' partial depends on the adapter's queries.
            If ItemSearchModeComboBox.Text = "Description Search" Then
                If SelectionLbl.Text = "All" Then
                    Me.ProjectHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    ' The description, reference, customer, mobile, supervisor, assigned-person
                    ' and job-reference modes below all follow this shape: the branch-only query
                    ' for "All", otherwise the same query with a status parameter.
                    Me.ProjectHeadTableAdapter.FillByProjectDescriptionProjBranch(Me.DordaFenDBDataSet.ProjectHead, SearchText2.Text, MdiMainFrm.branchlbl.Text)
                Else
                    Me.ProjectHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    Me.ProjectHeadTableAdapter.FillByProjectDescriptionProjBranchProjectStatus(Me.DordaFenDBDataSet.ProjectHead, SearchText2.Text, MdiMainFrm.branchlbl.Text, SelectionLbl.Text)
                End If
            End If
            If ItemSearchModeComboBox.Text = "Reference Search" Then
                If SelectionLbl.Text = "All" Then

                    Me.ProjectHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    Me.ProjectHeadTableAdapter.FillByProjectReferenceProjBranch(Me.DordaFenDBDataSet.ProjectHead, SearchText2.Text, MdiMainFrm.branchlbl.Text)
                Else
                    Me.ProjectHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    Me.ProjectHeadTableAdapter.FillByProjectReferenceProjBranchProjectStatus(Me.DordaFenDBDataSet.ProjectHead, SearchText2.Text, MdiMainFrm.branchlbl.Text, SelectionLbl.Text)
                End If
            End If

            If ItemSearchModeComboBox.Text = "Customer Search" Then
                If SelectionLbl.Text = "All" Then
                    Me.ProjectHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    Me.ProjectHeadTableAdapter.FillByProjectCustomerProjBranch(Me.DordaFenDBDataSet.ProjectHead, SearchText2.Text, MdiMainFrm.branchlbl.Text)
                Else
                    Me.ProjectHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    Me.ProjectHeadTableAdapter.FillByProjectCustomerProjBranchProjectStatus(Me.DordaFenDBDataSet.ProjectHead, SearchText2.Text, MdiMainFrm.branchlbl.Text, SelectionLbl.Text)
                End If
            End If

            If ItemSearchModeComboBox.Text = "Customer Mob Search" Then
                If SelectionLbl.Text = "All" Then
                    Me.ProjectHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    Me.ProjectHeadTableAdapter.FillByProjectCustomerMobileProjBranch(Me.DordaFenDBDataSet.ProjectHead, SearchText2.Text, MdiMainFrm.branchlbl.Text)
                Else
                    Me.ProjectHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    Me.ProjectHeadTableAdapter.FillByProjectCustomerMobileProjBranchProjectStatus(Me.DordaFenDBDataSet.ProjectHead, SearchText2.Text, MdiMainFrm.branchlbl.Text, SelectionLbl.Text)
                End If
            End If

            If ItemSearchModeComboBox.Text = "Supervisor Search" Then
                If SelectionLbl.Text = "All" Then
                    Me.ProjectHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    Me.ProjectHeadTableAdapter.FillByProjectSupervaisorProjBranch(Me.DordaFenDBDataSet.ProjectHead, SearchText2.Text, MdiMainFrm.branchlbl.Text)
                Else
                    Me.ProjectHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    Me.ProjectHeadTableAdapter.FillByProjectSupervaisorProjBranchProjectStatus(Me.DordaFenDBDataSet.ProjectHead, SearchText2.Text, MdiMainFrm.branchlbl.Text, SelectionLbl.Text)
                End If
            End If

            If ItemSearchModeComboBox.Text = "Assigned Person Search" Then
                If SelectionLbl.Text = "All" Then
                    Me.ProjectHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    Me.ProjectHeadTableAdapter.FillByProjectAssignedPersonsProjBranch(Me.DordaFenDBDataSet.ProjectHead, SearchText2.Text, MdiMainFrm.branchlbl.Text)
                Else
                    Me.ProjectHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    Me.ProjectHeadTableAdapter.FillByProjectAssignedPersonsProjBranchProjectStatus(Me.DordaFenDBDataSet.ProjectHead, SearchText2.Text, MdiMainFrm.branchlbl.Text, SelectionLbl.Text)
                End If
            End If

            If ItemSearchModeComboBox.Text = "Job Reference Search" Then
                If SelectionLbl.Text = "All" Then
                    Me.ProjectHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    Me.ProjectHeadTableAdapter.FillByProjectRefNoProjBranch(Me.DordaFenDBDataSet.ProjectHead, SearchText2.Text, MdiMainFrm.branchlbl.Text)
                Else
                    Me.ProjectHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    Me.ProjectHeadTableAdapter.FillByProjectRefNoProjBranchProjectStatus(Me.DordaFenDBDataSet.ProjectHead, SearchText2.Text, MdiMainFrm.branchlbl.Text, SelectionLbl.Text)
                End If
            End If
            ' Focus goes back to the search box so another search can be typed straight away.
            SearchText2.Focus()
        End If

    End Sub

    ''' <summary>
    ''' The toolstrip fill buttons query without branch or status filters and do not reset the
    ''' connection string, so they use whatever the adapter last held. A non-numeric number box is
    ''' reported as a message instead of ending the handler with an error.
    ''' </summary>
    Private Sub FillByProjVcNoToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByProjVcNoToolStripButton.Click
        Try
            Me.ProjectHeadTableAdapter.FillByProjVcNo(Me.DordaFenDBDataSet.ProjectHead, New System.Nullable(Of Integer)(CType(ProjVcNoToolStripTextBox.Text, Integer)))
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub FillByProjectDescriptionToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByProjectDescriptionToolStripButton.Click
        Try
            ' The description text is passed as typed. An empty box is still sent as a query
            ' parameter.
            Me.ProjectHeadTableAdapter.FillByProjectDescription(Me.DordaFenDBDataSet.ProjectHead, ProjectDescriptionToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub FillByProjectReferenceToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByProjectReferenceToolStripButton.Click
        Try
            Me.ProjectHeadTableAdapter.FillByProjectReference(Me.DordaFenDBDataSet.ProjectHead, ProjectReferenceToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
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

    ''' <summary>
    ''' Reads ProjVcNoToolStripTextBox1, not the box used by FillByProjVcNo, and calls the Equel
    ''' variant of the number query.
    ''' </summary>
    Private Sub FillByProjVcNoEquelToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByProjVcNoEquelToolStripButton.Click
        Try
            Me.ProjectHeadTableAdapter.FillByProjVcNoEquel(Me.DordaFenDBDataSet.ProjectHead, New System.Nullable(Of Integer)(CType(ProjVcNoToolStripTextBox1.Text, Integer)))
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' ViewTransactions is the default form instance, so repeated clicks reuse one window. MoveLbl
    ''' is set before Show, so the Inventory or Invoice mode text is already in place when the form
    ''' appears.
    ''' </summary>
    Private Sub Viewinventorybtn_Click(sender As Object, e As EventArgs) Handles Viewinventorybtn.Click
        ViewTransactions.MdiParent = MdiMainFrm
        ViewTransactions.MoveLbl.Text = "Inventory"
        ViewTransactions.Show()
    End Sub

    Private Sub invoiceviewbtn_Click(sender As Object, e As EventArgs) Handles invoiceviewbtn.Click
        ViewTransactions.MdiParent = MdiMainFrm
        ViewTransactions.MoveLbl.Text = "Invoice"
        ViewTransactions.Show()
    End Sub

    ''' <summary>
    ''' Payment and Receipt share the ViewJournals instance, and MoveLbl tells it which one to show.
    ''' Clicking the other button retargets the same window.
    ''' </summary>
    Private Sub paymentviewbtn_Click(sender As Object, e As EventArgs) Handles paymentviewbtn.Click
        ViewJournals.MdiParent = MdiMainFrm
        ViewJournals.MoveLbl.Text = "Payment"
        ViewJournals.Show()
    End Sub

    Private Sub Receiptviebtn_Click(sender As Object, e As EventArgs) Handles Receiptviebtn.Click
        ViewJournals.MdiParent = MdiMainFrm
        ViewJournals.MoveLbl.Text = "Receipt"
        ViewJournals.Show()
    End Sub

    ''' <summary>
    ''' Permission check pattern shared by the update, attach, edit and print handlers: read PView
    ''' for the current user and a fixed action name. Only the exact text "Block" denies. A missing
    ''' row or any other value lets the action go on.
    ''' </summary>
    Private Sub FinPerLink_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles FinPerLink.LinkClicked
        con21.ConnectionString = Form1.DTConText.Text
        ' Opening a SqlConnection that is already open throws, so a connection left open by an
        ' earlier handler is closed first.
        If con21.State = ConnectionState.Open Then con21.Close()
        con21.Open()
        cmd21 = con21.CreateCommand
        cmd21.CommandType = CommandType.Text
        cmd21.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'Update Finished Percentage'"
        cmd21.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        ' This runs the SELECT once and discards the result. The reader on the next line runs it
        ' again to fetch the value.
        cmd21.ExecuteNonQuery()
        Dim oblreader7 As SqlDataReader = cmd21.ExecuteReader()
        newpermission.Text = ""
        ' newpermission is cleared first, so when no row matches, no earlier check decides
        ' this one.
        If oblreader7.Read Then
            newpermission.Text = oblreader7.Item(0).ToString
        End If
        ' Closing the connection also ends the open reader's use of it, before any form is shown.
        con21.Close()
        If newpermission.Text = "Block" Then
            MsgBox("User Permission Denied")
        Else

            ' An empty project-number box means no project row is current, so nothing is opened.
            If Me.ProjVcNoTextBox.Text = "" Then
                MsgBox("Please Select A Project")
            Else
                ' ProjectUpdate is one shared form for several updates. MoveLbl names the update
                ' and updtittle sets its caption. NewValue is pre-filled with the current finished
                ' percentage from the detail label.
                ProjectUpdate.MdiParent = MdiMainFrm
                ProjectUpdate.MoveLbl.Text = "Update Finished Percentage"
                ProjectUpdate.updtittle.Text = "Finished %"
                ProjectUpdate.ProjectNo.Text = ProjVcNoTextBox.Text
                ProjectUpdate.NewValue.Text = FinishedPerLabel1.Text
                ProjectUpdate.Show()
            End If


        End If

    End Sub

    ''' <summary>
    ''' Same permission and selection flow under the action name "Update Status". It pre-fills
    ''' ProjectUpdate's status combo instead of NewValue.
    ''' </summary>
    Private Sub statusupdlink_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles statusupdlink.LinkClicked
        con21.ConnectionString = Form1.DTConText.Text
        If con21.State = ConnectionState.Open Then con21.Close()
        con21.Open()
        cmd21 = con21.CreateCommand
        cmd21.CommandType = CommandType.Text
        cmd21.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'Update Status'"
        cmd21.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        cmd21.ExecuteNonQuery()
        Dim oblreader7 As SqlDataReader = cmd21.ExecuteReader()
        newpermission.Text = ""
        If oblreader7.Read Then
            newpermission.Text = oblreader7.Item(0).ToString
        End If
        con21.Close()
        If newpermission.Text = "Block" Then
            MsgBox("User Permission Denied")
        Else

            If Me.ProjVcNoTextBox.Text = "" Then
                MsgBox("Please Select A Project")
            Else
                ProjectUpdate.MdiParent = MdiMainFrm
                ProjectUpdate.MoveLbl.Text = "Update Status"
                ProjectUpdate.updtittle.Text = "Status"
                ProjectUpdate.ProjectNo.Text = ProjVcNoTextBox.Text
                ' The combo's Text is set from the label, so the current status appears even if it
                ' is not one of the combo's items.
                ProjectUpdate.ProjectStatusComboBox.Text = ProjectStatusLabel1.Text
                ProjectUpdate.Show()
            End If


        End If

    End Sub

    ''' <summary>
    ''' Permission is looked up as "Update Estimated Amount", but ProjectUpdate receives "Update
    ''' Estimate Amount" in MoveLbl. These are separate strings, so changing one does not change the
    ''' other.
    ''' </summary>
    Private Sub estamtlink_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles estamtlink.LinkClicked
        con21.ConnectionString = Form1.DTConText.Text
        If con21.State = ConnectionState.Open Then con21.Close()
        con21.Open()
        cmd21 = con21.CreateCommand
        cmd21.CommandType = CommandType.Text
        cmd21.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'Update Estimated Amount'"
        cmd21.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        cmd21.ExecuteNonQuery()
        Dim oblreader7 As SqlDataReader = cmd21.ExecuteReader()
        newpermission.Text = ""
        If oblreader7.Read Then
            newpermission.Text = oblreader7.Item(0).ToString
        End If
        con21.Close()
        If newpermission.Text = "Block" Then
            MsgBox("User Permission Denied")
        Else

            If Me.ProjVcNoTextBox.Text = "" Then
                MsgBox("Please Select A Project")
            Else
                ProjectUpdate.MdiParent = MdiMainFrm
                ProjectUpdate.MoveLbl.Text = "Update Estimate Amount"
                ProjectUpdate.updtittle.Text = "Estimate"
                ProjectUpdate.ProjectNo.Text = ProjVcNoTextBox.Text
                ' NewValue starts with the current estimated amount as displayed in the detail
                ' label.
                ProjectUpdate.NewValue.Text = ProjectEstimatedAmountLabel1.Text
                ProjectUpdate.Show()
            End If


        End If


    End Sub

    ''' <summary>
    ''' Rebuilds the whole form. Every child control is disposed, InitializeComponent recreates the
    ''' designer layout, and the Load handler runs again to refill data and restore its initial
    ''' state.
    ''' </summary>
    Private Sub refreshBtn_Click(sender As Object, e As EventArgs) Handles refreshBtn.Click
        ' The upper bound is Count - 1, so the array holds exactly Count elements. With no
        ' controls the bound is -1 and the array is empty.
        Dim oldControls(Me.Controls.Count - 1) As System.Windows.Forms.Control
        ' Controls are copied out first because disposing a control removes it from Controls, and
        ' that would change the collection while it is being looped over.
        Me.Controls.CopyTo(oldControls, 0)
        Me.Controls.Clear()
        For Each oldControl As System.Windows.Forms.Control In oldControls
            oldControl.Dispose()
        Next
        InitializeComponent()
        ' The EventArgs object is passed as both sender and arguments.
        ProjectDashboard_Load(e, e)
    End Sub

    ''' <summary>
    ''' Attach-document flow: after the permission check, it needs a selected project and a document
    ''' directory set on the main frame. It then opens AttachDocFrm under the "Projects" heading,
    ''' with the project number as the document number and a blank document name.
    ''' </summary>
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        con21.ConnectionString = Form1.DTConText.Text
        If con21.State = ConnectionState.Open Then con21.Close()
        con21.Open()
        cmd21 = con21.CreateCommand
        cmd21.CommandType = CommandType.Text
        cmd21.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'Attach Project Documents'"
        cmd21.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        cmd21.ExecuteNonQuery()
        Dim oblreader7 As SqlDataReader = cmd21.ExecuteReader()
        newpermission.Text = ""
        If oblreader7.Read Then
            newpermission.Text = oblreader7.Item(0).ToString
        End If
        con21.Close()
        If newpermission.Text = "Block" Then
            MsgBox("User Permission Denied")
        Else
            If ProjVcNoTextBox.Text = "" Then
                MsgBox("Please Select A Project")
            Else
                ' An empty PathTxt on the main frame means no document folder is configured, so
                ' the attach form is not opened.
                If MdiMainFrm.PathTxt.Text = "" Then
                    MsgBox("Please Assign Document Directory On Application Settings. ")
                Else
                    ' Repeats the project check already made above. With the same text box it
                    ' cannot fail at this point.
                    If ProjVcNoTextBox.Text = "" Then
                        MsgBox("Please Select A Project")
                    Else
                        AttachDocFrm.MdiParent = MdiMainFrm
                        AttachDocFrm.HeadTxt.Text = "Projects"
                        ' The document name is cleared so a name from an earlier attachment does
                        ' not carry over.
                        AttachDocFrm.DocNameTxt.Text = ""
                        AttachDocFrm.DocNoTxt.Text = ProjVcNoTextBox.Text
                        AttachDocFrm.Show()

                    End If

                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Opens EditProject for the selected project and copies each field into it. The number and job
    ''' reference come from text boxes, the name, customer and contact from grid cells 2 to 4 of the
    ''' current row, and the rest from the detail labels.
    ''' </summary>
    Private Sub EditBtn_Click(sender As Object, e As EventArgs) Handles EditBtn.Click
        con21.ConnectionString = Form1.DTConText.Text
        If con21.State = ConnectionState.Open Then con21.Close()
        con21.Open()
        cmd21 = con21.CreateCommand
        cmd21.CommandType = CommandType.Text
        cmd21.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'Update Project'"
        cmd21.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        cmd21.ExecuteNonQuery()
        Dim oblreader7 As SqlDataReader = cmd21.ExecuteReader()
        newpermission.Text = ""
        If oblreader7.Read Then
            newpermission.Text = oblreader7.Item(0).ToString
        End If
        con21.Close()
        If newpermission.Text = "Block" Then
            MsgBox("User Permission Denied")
        Else


            If ProjVcNoTextBox.Text = "" Then
                MsgBox("Please Select A Project")
            Else

                EditProject.MdiParent = MdiMainFrm
                ' EditProject is shown before its fields are filled. Any handlers it runs when
                ' shown see the old values, not these.
                EditProject.Show()
                EditProject.ProjectNoTxt.Text = ProjVcNoTextBox.Text
                EditProject.JobRefNoTXT.Text = ProjectRefNoTextBox.Text
                ' This relies on the grid having a current row. Convert.ToString turns a DBNull
                ' cell into an empty string rather than throwing.
                EditProject.ProjectNameTxt.Text = Convert.ToString(ProjectHeadDataGridView.CurrentRow.Cells(2).Value)
                EditProject.CustomerNameTxt.Text = Convert.ToString(ProjectHeadDataGridView.CurrentRow.Cells(3).Value)
                EditProject.CustomerContactTxt.Text = Convert.ToString(ProjectHeadDataGridView.CurrentRow.Cells(4).Value)
                EditProject.CustomerAddress.Text = ProjectCustomerAddressLabel1.Text
                EditProject.ProjectLocationTxt.Text = ProjectLocationLabel1.Text
                ' The label text is converted to a Date when assigned to Value. An empty label (no
                ' date stored) leaves the picker as it is; unparsable text throws here.
                If ProjectStartDateLabel1.Text <> "" Then EditProject.StartDtTxt.Value = ProjectStartDateLabel1.Text
                ' Same rule as the start date: an empty end-date label leaves the picker's
                ' existing value.
                If ProjectEndDateLabel1.Text <> "" Then EditProject.EndDtTxt.Value = ProjectEndDateLabel1.Text
                EditProject.ProjectRefTxt.Text = ProjectReferenceLabel1.Text
                EditProject.SupervoicerTxt.Text = ProjectSupervaisorLabel1.Text
                EditProject.EstimatedAmtTxt.Text = ProjectEstimatedAmountLabel1.Text
                EditProject.ProjectDescripTxt.Text = ProjectDetailsLabel1.Text
                EditProject.AssignedPersTxt.Text = ProjectAssignedPersonsLabel1.Text
                ' Sets the combo's Text directly, like the status update, so a status not in the
                ' list still shows.
                EditProject.ProjectStatusComboBox.Text = ProjectStatusLabel1.Text
                ' The five custom fields are copied one to one from their detail labels.
                EditProject.Custom1Txt.Text = ProjectCustom1Label1.Text
                EditProject.Custom2Txt.Text = ProjectCustom2Label1.Text
                EditProject.Custom3Txt.Text = ProjectCustom3Label1.Text
                EditProject.Custom4Txt.Text = ProjectCustom4Label1.Text
                EditProject.Custom5Txt.Text = ProjectCustom5Label1.Text

            End If
        End If

    End Sub

    ''' <summary>
    ''' Calls the refresh once, then disables Timer2 so the refresh does not repeat on later ticks.
    ''' </summary>
    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        ' The timer's sender and args are passed on to the refresh handler, which does not read
        ' them.
        refreshBtn_Click(sender, e)
        Me.Timer2.Enabled = False
    End Sub

    ''' <summary>
    ''' Print flow: after the permission and selection checks, it runs the form's save handler, then
    ''' opens ProjectPrint for the current project number.
    ''' </summary>
    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        con21.ConnectionString = Form1.DTConText.Text
        If con21.State = ConnectionState.Open Then con21.Close()
        con21.Open()
        cmd21 = con21.CreateCommand
        cmd21.CommandType = CommandType.Text
        cmd21.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'Project Print'"
        cmd21.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        cmd21.ExecuteNonQuery()
        Dim oblreader7 As SqlDataReader = cmd21.ExecuteReader()
        newpermission.Text = ""
        If oblreader7.Read Then
            newpermission.Text = oblreader7.Item(0).ToString
        End If
        con21.Close()
        If newpermission.Text = "Block" Then
            MsgBox("User Permission Denied")
        Else
            If ProjVcNoTextBox.Text = "" Then
                MsgBox("Please Select A Project")
            Else
                ' Saving runs before printing so the printed project reflects the values currently
                ' on the form.
                SaveBtn_Click(sender, e)
                ProjectPrint.ProjectNoTxt.Text = ProjVcNoTextBox.Text
                ' ShowDialog is modal, so this handler waits here until the print form is closed.
                ProjectPrint.ShowDialog()


            End If
        End If
    End Sub


End Class
