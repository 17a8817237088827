' Runs the project dashboard's toolbar and button actions: some reload the ProjectHead table of
' the bound dataset through named table adapter queries, and others open MDI child forms with
' values from the selected project. Several actions first read the current user's PView value from
' UsrPrmiss for a named voucher into the newpermission label and stop with a message when it reads
' "Block". Connection strings are read from Form1.DTConText on each use, and the user name, branch
' and role come from labels on MdiMainFrm, so both forms must already hold those values. SaveBtn
' writes the displayed totals of the selected grid row back to ProjectHead with one UPDATE per
' column.
Imports System.Data.SqlClient
Imports System.Security.Cryptography
Imports Microsoft.Reporting.WinForms

Partial Public Class ProjectDashboard
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Opens the quotation entry window only after two gates pass: the 'Add Quotation' permission
    ''' lookup and a non-empty project number. MainTransaction2 is sized from the MDI frame, so a
    ''' 1200 by 800 frame gives a 1125 by 675 child.
    ''' </summary>
    Private Sub qotadd_Click(sender As Object, e As EventArgs) Handles qotadd.Click

        con21.ConnectionString = Form1.DTConText.Text
        ' con21 is a shared field reused by several handlers, so it is closed first because Open
        ' throws on a connection that is already open.
        If con21.State = ConnectionState.Open Then con21.Close()
        con21.Open()
        cmd21 = con21.CreateCommand
        cmd21.CommandType = CommandType.Text
        cmd21.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'Add Quotation'"
        ' The user name is passed as a parameter, so the name text never becomes part of the SQL
        ' string.
        cmd21.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        cmd21.ExecuteNonQuery()
        ' The reader is never closed on its own; closing con21 below ends it as well.
        Dim DR21 As SqlDataReader = cmd21.ExecuteReader
        ' When no permission row exists, newpermission is cleared, so an earlier check on this
        ' form does not decide this one.
        newpermission.Text = ""
        ' Only the first matching row counts, and when no row exists the label stays empty, which
        ' the next check treats as allowed.
        If DR21.Read Then
            newpermission.Text = DR21.Item(0).ToString
        End If
        con21.Close()

        ' Only the exact text "Block" denies; any other PView value, including an empty one, lets
        ' the action go on.
        If newpermission.Text = "Block" Then
            MsgBox("User Permission Denied")
        Else


            ' An empty project number is taken to mean no project is selected on the dashboard.
            If ProjVcNoTextBox.Text = "" Then
                MsgBox("Please Select A Project")
            Else
                ' MdiParent is set before Show so the window opens inside the main frame rather
                ' than as a separate top-level window.
                MainTransaction2.MdiParent = MdiMainFrm
                MainTransaction2.Width = MdiMainFrm.Width - 75

                MainTransaction2.Height = MdiMainFrm.Height - 125
                MainTransaction2.StartPosition = FormStartPosition.CenterScreen
                MainTransaction2.Show
                ' The title label is set after Show, so the window is briefly visible before its
                ' heading reads "Quotation".
                MainTransaction2.TittleHead.Text = "Quotation"


            End If

        End If
    End Sub

    ''' <summary>
    ''' Opens the transaction list with no permission lookup; MoveLbl is set before Show so the list
    ''' opens already marked for quotations.
    ''' </summary>
    Private Sub qotview_Click(sender As Object, e As EventArgs) Handles qotview.Click

        ViewTransactions.MdiParent = MdiMainFrm

        ViewTransactions.MoveLbl.Text = "Quotation"

        ViewTransactions.Show

    End Sub

    ''' <summary>
    ''' The supervisor text from the toolbar box is passed as typed to the adapter query; any
    ''' exception from the query is shown as a message box instead of leaving the handler.
    ''' </summary>
    Private Sub FillByProjectSupervaisorToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByProjectSupervaisorToolStripButton.Click
        Try
            Me.ProjectHeadTableAdapter.FillByProjectSupervaisor(Me.DordaFenDBDataSet.ProjectHead,ProjectSupervaisorToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Works like the supervisor filter but passes the assigned-persons text, and shows any query
    ''' error in a message box.
    ''' </summary>
    Private Sub FillByProjectAssignedPersonsToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByProjectAssignedPersonsToolStripButton.Click
        Try
            Me.ProjectHeadTableAdapter.FillByProjectAssignedPersons(Me.DordaFenDBDataSet.ProjectHead,ProjectAssignedPersonsToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Checks the 'Project Notes' permission with the same lookup as the quotation button, then
    ''' passes the project number and description label to ProjectNotes before showing it.
    ''' </summary>
    Private Sub NotesBtn_Click(sender As Object, e As EventArgs) Handles NotesBtn.Click

        con21.ConnectionString = Form1.DTConText.Text
        If con21.State = ConnectionState.Open Then con21.Close()
        con21.Open()
        cmd21 = con21.CreateCommand
        cmd21.CommandType = CommandType.Text
        cmd21.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'Project Notes'"
        cmd21.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        cmd21.ExecuteNonQuery()
        Dim DR21 As SqlDataReader = cmd21.ExecuteReader
        ' Clears the label before reading, so a value left by an earlier lookup on this form
        ' cannot decide this one.
        newpermission.Text = ""
        If DR21.Read Then
            newpermission.Text = DR21.Item(0).ToString
        End If
        con21.Close()

        If newpermission.Text = "Block" Then
            MsgBox("User Permission Denied")
        Else


            ' Without a project number there is nothing to hand to the notes form, so the action
            ' stops with a message.
            If ProjVcNoTextBox.Text = "" Then
                MsgBox("Please Select A Project")
            Else
                ProjectNotes.MdiParent = MdiMainFrm
                ProjectNotes.ProjectNo.Text = ProjVcNoTextBox.Text
                ProjectNotes.ProjectDescripTxt.Text = ProjectDetailsLabel1.Text
                ProjectNotes.Show()
            End If

        End If
    End Sub

    ''' <summary>
    ''' Pressing Enter while SearchText2 has focus runs the same code as the search button, passing
    ''' the key event arguments as its e.
    ''' </summary>
    Private Sub ProjectDashboard_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Enter And SearchText2.Focused Then
            SearchBtnn_Click(sender, e)
        End If
    End Sub

    Private Sub FinishedPerLabel1_Click(sender As Object, e As EventArgs) Handles FinishedPerLabel1.Click

    End Sub

    ''' <summary>
    ''' Runs the 'Update Actual Finished Date' permission lookup and shows the denial message when
    ''' the value is "Block".
    ''' </summary>
    Private Sub updfinisheddt_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles updfinisheddt.LinkClicked

        con21.ConnectionString = Form1.DTConText.Text
        If con21.State = ConnectionState.Open Then con21.Close()
        con21.Open()
        cmd21 = con21.CreateCommand
        cmd21.CommandType = CommandType.Text
        cmd21.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @PerUserName and PVoucher = 'Update Actual Finished Date'"
        cmd21.Parameters.AddWithValue("@PerUserName", MdiMainFrm.UserLBL.Text)
        cmd21.ExecuteNonQuery()
        Dim DR21 As SqlDataReader = cmd21.ExecuteReader
        newpermission.Text = ""
        If DR21.Read Then
            newpermission.Text = DR21.Item(0).ToString
        End If
        con21.Close()

        If newpermission.Text = "Block" Then
            MsgBox("User Permission Denied")
        Else
        End If


    End Sub

    ''' <summary>
    ''' The mobile number is taken from the cell at index 3 of the current grid row, so a row must
    ''' be selected; it is copied in after the settings form is shown.
    ''' </summary>
    Private Sub SMSBtn_Click(sender As Object, e As EventArgs) Handles SMSBtn.Click
        SMSSettingFrm.MdiParent = MdiMainFrm

        SMSSettingFrm.Show


        SMSSettingFrm.MobnoTxt.Text = CStr(ProjectHeadDataGridView.CurrentRow.Cells(3).Value)
    End Sub

    ''' <summary>
    ''' The adapter's connection string is refreshed from Form1 before filling, then the table is
    ''' reloaded with only "Delivered" projects of the branch shown on MdiMainFrm.
    ''' </summary>
    Private Sub deliverdbtn_Click(sender As Object, e As EventArgs) Handles deliverdbtn.Click
        SelectionLbl.Text = "Delivered"
        Me.ProjectHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.ProjectHeadTableAdapter.FillByStatusBranch(Me.DordaFenDBDataSet.ProjectHead, "Delivered", MdiMainFrm.branchlbl.Text)

    End Sub

    ''' <summary>
    ''' Saves eight computed totals of the selected project through eight separate UPDATEs, each on
    ''' its own open and close of the shared con, all keyed by the project number and the current
    ''' branch. There is no transaction, so if one UPDATE fails the earlier ones stay written and
    ''' the later ones are skipped.
    ''' </summary>
    Private Sub SaveBtn_Click(sender As Object, e As EventArgs) Handles SaveBtn.Click

        ' Every UPDATE reads the key from CurrentRow, so saving stops here when no row is
        ' selected.
        If ProjectHeadDataGridView.CurrentRow Is Nothing Then
            MsgBox("Please Select A Project")
            Return
        End If

        ' The wait cursor is set before the Try so that the Finally block always puts the default
        ' cursor back.
        Cursor = Cursors.WaitCursor
        Try

        ' Persist Security Info=True is appended to the base connection string each time it is
        ' assigned.
        con.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
        If con.State = ConnectionState.Open Then con.Close()
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text

        cmd.CommandText = "Update ProjectHead SET ProjectCost = @Value where ProjVcNo = @ProjVcNo and ProjBranch = @ProjBranch"
        ' The value is sent as the text shown in the control; if the column is numeric, SQL Server
        ' converts it, and text it cannot convert makes ExecuteNonQuery throw.
        cmd.Parameters.AddWithValue("@Value", ProjectCost.Text)
        ' Convert.ToString turns an empty grid cell into an empty string, so such a row matches no
        ' ProjVcNo rather than raising an error.
        cmd.Parameters.AddWithValue("@ProjVcNo", Convert.ToString(ProjectHeadDataGridView.CurrentRow.Cells(0).Value))
        ' The branch from MdiMainFrm limits the update to that branch's record; if nothing
        ' matches, zero rows change and no error is raised.
        cmd.Parameters.AddWithValue("@ProjBranch", MdiMainFrm.branchlbl.Text)
        cmd.ExecuteNonQuery()
        con.Close()

        con.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
        If con.State = ConnectionState.Open Then con.Close()
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text

        ' Stores the invoiced amount label as the project's actual amount, using the same key as
        ' the other updates.
        cmd.CommandText = "Update ProjectHead SET ProjectActualAmount = @Value where ProjVcNo = @ProjVcNo and ProjBranch = @ProjBranch"
        cmd.Parameters.AddWithValue("@Value", InvoicedAmtLbl.Text)
        cmd.Parameters.AddWithValue("@ProjVcNo", Convert.ToString(ProjectHeadDataGridView.CurrentRow.Cells(0).Value))
        cmd.Parameters.AddWithValue("@ProjBranch", MdiMainFrm.branchlbl.Text)
        cmd.ExecuteNonQuery()
        con.Close()

        con.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
        If con.State = ConnectionState.Open Then con.Close()
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text

        ' Stores the profit label text in the same way.
        cmd.CommandText = "Update ProjectHead SET ProjectProfit = @Value where ProjVcNo = @ProjVcNo and ProjBranch = @ProjBranch"
        cmd.Parameters.AddWithValue("@Value", ProjectProfitLBL.Text)
        cmd.Parameters.AddWithValue("@ProjVcNo", Convert.ToString(ProjectHeadDataGridView.CurrentRow.Cells(0).Value))
        cmd.Parameters.AddWithValue("@ProjBranch", MdiMainFrm.branchlbl.Text)
        cmd.ExecuteNonQuery()
        con.Close()

        con.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
        If con.State = ConnectionState.Open Then con.Close()
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text

        ' Stores the cash invoice total.
        cmd.CommandText = "Update ProjectHead SET ProjectCashINVAmt = @Value where ProjVcNo = @ProjVcNo and ProjBranch = @ProjBranch"
        cmd.Parameters.AddWithValue("@Value", CashInvAmt.Text)
        cmd.Parameters.AddWithValue("@ProjVcNo", Convert.ToString(ProjectHeadDataGridView.CurrentRow.Cells(0).Value))
        cmd.Parameters.AddWithValue("@ProjBranch", MdiMainFrm.branchlbl.Text)
        cmd.ExecuteNonQuery()
        con.Close()

        con.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
        If con.State = ConnectionState.Open Then con.Close()
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text

        ' Stores the bank invoice total.
        cmd.CommandText = "Update ProjectHead SET ProjectBankINVAmt = @Value where ProjVcNo = @ProjVcNo and ProjBranch = @ProjBranch"
        cmd.Parameters.AddWithValue("@Value", BankInvAmt.Text)
        cmd.Parameters.AddWithValue("@ProjVcNo", Convert.ToString(ProjectHeadDataGridView.CurrentRow.Cells(0).Value))
        cmd.Parameters.AddWithValue("@ProjBranch", MdiMainFrm.branchlbl.Text)
        cmd.ExecuteNonQuery()
        con.Close()

        con.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
        If con.State = ConnectionState.Open Then con.Close()
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text

        ' Stores the receipt amount.
        cmd.CommandText = "Update ProjectHead SET ProjectReceiptAmt = @Value where ProjVcNo = @ProjVcNo and ProjBranch = @ProjBranch"
        cmd.Parameters.AddWithValue("@Value", ReceiptAmt.Text)
        cmd.Parameters.AddWithValue("@ProjVcNo", Convert.ToString(ProjectHeadDataGridView.CurrentRow.Cells(0).Value))
        cmd.Parameters.AddWithValue("@ProjBranch", MdiMainFrm.branchlbl.Text)
        cmd.ExecuteNonQuery()
        con.Close()

        con.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
        If con.State = ConnectionState.Open Then con.Close()
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text

        ' Stores the collected total.
        cmd.CommandText = "Update ProjectHead SET ProjectCollectedAmount = @Value where ProjVcNo = @ProjVcNo and ProjBranch = @ProjBranch"
        cmd.Parameters.AddWithValue("@Value", CollectedTotal.Text)
        cmd.Parameters.AddWithValue("@ProjVcNo", Convert.ToString(ProjectHeadDataGridView.CurrentRow.Cells(0).Value))
        cmd.Parameters.AddWithValue("@ProjBranch", MdiMainFrm.branchlbl.Text)
        cmd.ExecuteNonQuery()
        con.Close()

        con.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
        If con.State = ConnectionState.Open Then con.Close()
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandType = CommandType.Text

        ' Stores the balance amount, the last of the eight columns.
        cmd.CommandText = "Update ProjectHead SET ProjectBalanceAmount = @Value where ProjVcNo = @ProjVcNo and ProjBranch = @ProjBranch"
        cmd.Parameters.AddWithValue("@Value", BalanceAmt.Text)
        cmd.Parameters.AddWithValue("@ProjVcNo", Convert.ToString(ProjectHeadDataGridView.CurrentRow.Cells(0).Value))
        cmd.Parameters.AddWithValue("@ProjBranch", MdiMainFrm.branchlbl.Text)
        cmd.ExecuteNonQuery()
        con.Close()

        Finally
            ' Runs even when an UPDATE throws, so con is not left open; with no Catch, the
            ' exception still leaves the handler after the cursor is reset.
            con.Close()
            Cursor = Cursors.Default
        End Try

    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Only the exact role text "User" is turned away; any other role text, including an empty
        ' one, reaches the label editor.
        If MdiMainFrm.UserRollLbl.Text = "User" Then

            MsgBox("Admins Only.")
        Else
            LabelEditFrm.MdiParent = MdiMainFrm

            LabelEditFrm.Show



            ' The dashboard closes right after the editor opens, so it is not left showing labels
            ' that are about to change.
            Me.Close()
        End If


    End Sub

    Private Sub ProjectCustomerAddressLabel_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Reloads the grid with the reference-number query using the toolbar text, and shows any error
    ''' as a message.
    ''' </summary>
    Private Sub FillByProjectRefNoToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByProjectRefNoToolStripButton.Click
        Try
            Me.ProjectHeadTableAdapter.FillByProjectRefNo(Me.DordaFenDBDataSet.ProjectHead,ProjectRefNoToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Moves focus to SearchText2 after a search mode is picked, so the next Enter press runs the
    ''' search through the KeyDown handler.
    ''' </summary>
    Private Sub ItemSearchModeComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ItemSearchModeComboBox.SelectedIndexChanged
        SearchText2.Focus()
    End Sub

    Private Sub FillByProjVcNoProjBranchEquelToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByProjVcNoProjBranchEquelToolStripButton.Click
        Try
            ' CType needs the project number box to hold an integer; empty or non-numeric text
            ' throws before the query runs, and the Catch shows that message.
            Me.ProjectHeadTableAdapter.FillByProjVcNoProjBranchEquel(Me.DordaFenDBDataSet.ProjectHead,New System.Nullable(Of Integer)(CType(ProjVcNoToolStripTextBox2.Text,Integer)),ProjBranchToolStripTextBox2.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub FillByProjVcNoProjBranchProjectStatusToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByProjVcNoProjBranchProjectStatusToolStripButton.Click
        Try
            ' Same integer conversion as above, with the branch and status texts as the extra
            ' filters.
            Me.ProjectHeadTableAdapter.FillByProjVcNoProjBranchProjectStatus(Me.DordaFenDBDataSet.ProjectHead,New System.Nullable(Of Integer)(CType(ProjVcNoToolStripTextBox3.Text,Integer)),ProjBranchToolStripTextBox3.Text,ProjectStatusToolStripTextBox2.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub FillByProjectDescriptionProjBranchToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByProjectDescriptionProjBranchToolStripButton.Click
        Try
            ' Passes the description and branch texts to the adapter query, and any error is shown
            ' in a message box.
            Me.ProjectHeadTableAdapter.FillByProjectDescriptionProjBranch(Me.DordaFenDBDataSet.ProjectHead,ProjectDescriptionToolStripTextBox1.Text,ProjBranchToolStripTextBox4.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub FillByProjectDescriptionProjBranchProjectStatusToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByProjectDescriptionProjBranchProjectStatusToolStripButton.Click
        Try
            ' Adds the status text as a third filter on top of description and branch.
            Me.ProjectHeadTableAdapter.FillByProjectDescriptionProjBranchProjectStatus(Me.DordaFenDBDataSet.ProjectHead,ProjectDescriptionToolStripTextBox2.Text,ProjBranchToolStripTextBox5.Text,ProjectStatusToolStripTextBox3.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub FillByProjectReferenceProjBranchToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByProjectReferenceProjBranchToolStripButton.Click
        Try
            ' Reloads by reference and branch using the texts from the toolbar boxes.
            Me.ProjectHeadTableAdapter.FillByProjectReferenceProjBranch(Me.DordaFenDBDataSet.ProjectHead,ProjectReferenceToolStripTextBox1.Text,ProjBranchToolStripTextBox6.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub FillByProjectReferenceProjBranchProjectStatusToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByProjectReferenceProjBranchProjectStatusToolStripButton.Click
        Try
            ' The same reference and branch filter, with the status text added.
            Me.ProjectHeadTableAdapter.FillByProjectReferenceProjBranchProjectStatus(Me.DordaFenDBDataSet.ProjectHead,ProjectReferenceToolStripTextBox2.Text,ProjBranchToolStripTextBox7.Text,ProjectStatusToolStripTextBox4.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub FillByProjectCustomerProjBranchToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByProjectCustomerProjBranchToolStripButton.Click
        Try
            ' Reloads by customer and branch using the toolbar texts.
            Me.ProjectHeadTableAdapter.FillByProjectCustomerProjBranch(Me.DordaFenDBDataSet.ProjectHead,ProjectCustomerToolStripTextBox1.Text,ProjBranchToolStripTextBox8.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub FillByProjectCustomerProjBranchProjectStatusToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByProjectCustomerProjBranchProjectStatusToolStripButton.Click
        Try
            ' The same customer and branch filter, with the status text added.
            Me.ProjectHeadTableAdapter.FillByProjectCustomerProjBranchProjectStatus(Me.DordaFenDBDataSet.ProjectHead,ProjectCustomerToolStripTextBox2.Text,ProjBranchToolStripTextBox9.Text,ProjectStatusToolStripTextBox5.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub FillByProjectCustomerMobileProjBranchToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByProjectCustomerMobileProjBranchToolStripButton.Click
        Try
            ' Reloads by customer mobile and branch using the toolbar texts.
            Me.ProjectHeadTableAdapter.FillByProjectCustomerMobileProjBranch(Me.DordaFenDBDataSet.ProjectHead,ProjectCustomerMobileToolStripTextBox1.Text,ProjBranchToolStripTextBox10.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub FillByProjectCustomerMobileProjBranchProjectStatusToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByProjectCustomerMobileProjBranchProjectStatusToolStripButton.Click
        Try
            ' The same mobile and branch filter, with the status text added.
            Me.ProjectHeadTableAdapter.FillByProjectCustomerMobileProjBranchProjectStatus(Me.DordaFenDBDataSet.ProjectHead,ProjectCustomerMobileToolStripTextBox2.Text,ProjBranchToolStripTextBox11.Text,ProjectStatusToolStripTextBox6.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub FillByProjectSupervaisorProjBranchToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByProjectSupervaisorProjBranchToolStripButton.Click
        Try
            ' Reloads by supervisor and branch using the toolbar texts.
            Me.ProjectHeadTableAdapter.FillByProjectSupervaisorProjBranch(Me.DordaFenDBDataSet.ProjectHead,ProjectSupervaisorToolStripTextBox1.Text,ProjBranchToolStripTextBox12.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub FillByProjectSupervaisorProjBranchProjectStatusToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByProjectSupervaisorProjBranchProjectStatusToolStripButton.Click
        Try
            ' The same supervisor and branch filter, with the status text added.
            Me.ProjectHeadTableAdapter.FillByProjectSupervaisorProjBranchProjectStatus(Me.DordaFenDBDataSet.ProjectHead,ProjectSupervaisorToolStripTextBox2.Text,ProjBranchToolStripTextBox13.Text,ProjectStatusToolStripTextBox7.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub FillByProjectAssignedPersonsProjBranchToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByProjectAssignedPersonsProjBranchToolStripButton.Click
        Try
            ' Reloads by assigned persons and branch using the toolbar texts.
            Me.ProjectHeadTableAdapter.FillByProjectAssignedPersonsProjBranch(Me.DordaFenDBDataSet.ProjectHead,ProjectAssignedPersonsToolStripTextBox1.Text,ProjBranchToolStripTextBox14.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub FillByProjectAssignedPersonsProjBranchProjectStatusToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByProjectAssignedPersonsProjBranchProjectStatusToolStripButton.Click
        Try
            ' The same assigned-persons and branch filter, with the status text added.
            Me.ProjectHeadTableAdapter.FillByProjectAssignedPersonsProjBranchProjectStatus(Me.DordaFenDBDataSet.ProjectHead,ProjectAssignedPersonsToolStripTextBox2.Text,ProjBranchToolStripTextBox15.Text,ProjectStatusToolStripTextBox8.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub FillByProjectRefNoProjBranchToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByProjectRefNoProjBranchToolStripButton.Click
        Try
            ' Reloads by reference number and branch using the toolbar texts.
            Me.ProjectHeadTableAdapter.FillByProjectRefNoProjBranch(Me.DordaFenDBDataSet.ProjectHead,ProjectRefNoToolStripTextBox1.Text,ProjBranchToolStripTextBox16.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub FillByProjectRefNoProjBranchProjectStatusToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByProjectRefNoProjBranchProjectStatusToolStripButton.Click
        Try
            ' The same reference number and branch filter, with the status text added; like every
            ' filter here, it replaces what the grid shows only when the query succeeds without
            ' throwing.
            Me.ProjectHeadTableAdapter.FillByProjectRefNoProjBranchProjectStatus(Me.DordaFenDBDataSet.ProjectHead,ProjectRefNoToolStripTextBox2.Text,ProjBranchToolStripTextBox17.Text,ProjectStatusToolStripTextBox9.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

End Class
