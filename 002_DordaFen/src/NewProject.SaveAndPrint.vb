' Saves a new project record and then opens its printout, with the remaining handlers helping the
' user fill the form. The save path runs in this order. First it reserves the next project number
' from the branch's counter in VoucherSettingTBL by reading it and then updating it conditionally.
' Next it looks up the project name in ProjectItemHead and adds a template row when none matches,
' or rewrites the current bound template row when its name equals the project name. It then
' inserts the ProjectHead row, calls SaveNotes, shows ProjectPrint modally, refreshes any open
' list forms and closes. Typing a name filters a grid of templates, and Enter copies the chosen
' template's days, people, amount and notes into the form through the template text boxes. The
' connection and command fields are reused across handlers, so each handler closes its connection
' before reopening it.
Imports System.Data.SqlClient
Namespace Global.DordaFen
Partial Public Class NewProject
    Inherits System.Windows.Forms.Form

    Private Sub saveandprintbtn_Click(sender As Object, e As EventArgs) Handles saveandprintbtn.Click
        ' Nothing is saved unless all four boxes hold text; the number box is overwritten below,
        ' so here it only has to be non-empty.
        If ProjectNoTxt.Text = "" Or ProjectNameTxt.Text = "" Or CustomerNameTxt.Text = "" Or CustomerAddress.Text = "" Then
            MsgBox("Please Fill Completely")
            Exit Sub
        End If
        Dim VNO As String
' Retry point: each pass re-reads the counter, so the number is always computed from the latest
' stored value.
L1:
        ' Reset on every pass. If the branch has no 'Project' row, VNO stays Nothing, and that
        ' skips the retry further down.
        VNO = Nothing
        con23.ConnectionString = Form1.DTConText.Text
        If con23.State = ConnectionState.Open Then
            con23.Close()
        End If
        con23.Open()
        cmd23 = con23.CreateCommand
        cmd23.CommandType = CommandType.Text
        cmd23.CommandText = "SELECT LastINVNo FROM VoucherSettingTBL WHERE VoucherName = 'Project' and VoucherBranch = @VoucherBranch"
        ' The counter is kept per branch, keyed by the main form's branch label text.
        cmd23.Parameters.Add("@VoucherBranch", SqlDbType.VarChar).Value = MdiMainFrm.branchlbl.Text
        cmd23.ExecuteNonQuery()
        Dim DR22 As SqlDataReader = cmd23.ExecuteReader
        If DR22.Read Then
            VNO = DR22.Item(0).ToString
        End If
        con23.Close()
        ' Val reads the leading number and turns empty or Nothing into 0. A stored "41" gives 42,
        ' and a branch with an empty counter starts at 1.
        ProjectNoTxt.Text = Val(VNO) + 1
        con16.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
        If con16.State = ConnectionState.Open Then
            con16.Close()
        End If
        con16.Open()
        cmd16 = con16.CreateCommand
        cmd16.CommandType = CommandType.Text
        ' The counter is written only if it still holds the value read; otherwise another save
        ' took that number and the count is read again.
        cmd16.CommandText = "Update VoucherSettingTBL SET LastINVNo = @LastINVNo where VoucherName = 'Project'and VoucherBranch = @VoucherBranch and ISNULL(LastINVNo, '') = @OldINVNo"
        cmd16.Parameters.Add("@LastINVNo", SqlDbType.VarChar).Value = ProjectNoTxt.Text
        ' A NULL counter reads back as "" (DBNull.ToString), and ISNULL on the server turns it
        ' into '', so both sides compare equal.
        cmd16.Parameters.Add("@OldINVNo", SqlDbType.VarChar).Value = If(VNO, "")
        cmd16.Parameters.Add("@VoucherBranch", SqlDbType.VarChar).Value = MdiMainFrm.branchlbl.Text
        ' This is 0 when another save changed the counter after it was read, or when no matching
        ' row exists.
        Dim UpdatedRows As Integer = cmd16.ExecuteNonQuery()
        con16.Close()
        ' Example: we read 41, but another save stores 42 first. Our update with @OldINVNo 41
        ' matches no row, so we loop back, read 42 and try 43. With no counter row, VNO is Nothing
        ' and the save goes on with the computed number.
        If UpdatedRows = 0 And VNO IsNot Nothing Then GoTo L1
        ' Until L0, any runtime error jumps to L0. A failed lookup then leaves DescriptionTxt
        ' empty, which is handled as "no template found".
        On Error GoTo L0
        ' DescriptionTxt carries the lookup result, so an empty value below means no template row
        ' has this exact name.
        DescriptionTxt.Text = ""
        conpro.ConnectionString = MdiMainFrm.DTConText.Text & ";Persist Security Info=True"
        If conpro.State = ConnectionState.Open Then
            conpro.Close()
        End If
        conpro.Open()
        cmdpro = conpro.CreateCommand
        cmdpro.CommandType = CommandType.Text
        ' An exact match, not the LIKE used by the name filter, so a template whose name only
        ' contains the typed text still gets a new row.
        cmdpro.CommandText = "SELECT ProjectDescription FROM ProjectItemHead where ProjectDescription = @ProjectDescription"
        cmdpro.Parameters.Add("@ProjectDescription", SqlDbType.VarChar).Value = ProjectNameTxt.Text
        cmdpro.ExecuteNonQuery()
        Dim DR As SqlDataReader = cmdpro.ExecuteReader
        If DR.Read Then
            DescriptionTxt.Text = DR.Item(0).ToString
        End If
        conpro.Close()
' Reached both after a successful lookup and from the error jump.
L0:
        ' Switches the error trap off, so later failures raise normally.
        On Error GoTo 0
        ' Closes conpro when the error jump skipped the Close after the lookup.
        If conpro.State = ConnectionState.Open Then conpro.Close()
        If DescriptionTxt.Text = "" Then
            Dim dat22 As Date = Date.Parse(EndDtTxt.Value)
            Dim dat23 As Date = Date.Parse(StartDtTxt.Value)
            ' The number of days from start to end: a start on the 1st and an end on the 11th
            ' gives 10. An end before the start gives a negative count.
            Dim y As Long = DateDiff(DateInterval.Day, dat23, dat22)
            datedefrtxt.Text = y
            Dim sqlconnection3 As New SqlConnection(MdiMainFrm.DTConText.Text & ";Persist Security Info=True")
            Dim command As New SqlCommand("insert into ProjectItemHead
(ProjectDescription,
ProjectDays,
ProjectSupervisor,
ProjectAssignedPersons,
ProjectEstimatedAmt,
ProjectNotes)



values(



@PProjectDescription,
@PProjectDays,
@PProjectSupervisor,
@PProjectAssignedPersons,
@PProjectEstimatedAmt,
@PProjectNotes)", sqlconnection3)
            command.Parameters.Add("@PProjectDescription", SqlDbType.VarChar).Value = ProjectNameTxt.Text
            command.Parameters.Add("@PProjectDays", SqlDbType.VarChar).Value = datedefrtxt.Text
            command.Parameters.Add("@PProjectSupervisor", SqlDbType.VarChar).Value = SupervoicerTxt.Text
            command.Parameters.Add("@PProjectAssignedPersons", SqlDbType.VarChar).Value = AssignedPersTxt.Text
            ' Val keeps only the leading number, so text like "12abc" is stored as 12 and
            ' non-numeric text as 0.
            command.Parameters.Add("@PProjectEstimatedAmt", SqlDbType.Money).Value = Val(EstimatedAmtTxt.Text)
            command.Parameters.Add("@PProjectNotes", SqlDbType.VarChar).Value = ProjectDescripTxt.Text
            If sqlconnection3.State = ConnectionState.Open Then
                sqlconnection3.Close()
            End If
            sqlconnection3.Open()
            ' Only the row count is checked. Anything but one inserted row shows a generic
            ' message, and the save still carries on.
            If command.ExecuteNonQuery() = 1 Then

            Else
                MsgBox("Error")
            End If
            sqlconnection3.Close()
        End If
        ' This runs separately from the insert above. The current template row is overwritten
        ' with this form's values only when its name is the project name.
        If ProjectDescriptionTextBox.Text <> "" And String.Equals(ProjectDescriptionTextBox.Text, ProjectNameTxt.Text, StringComparison.OrdinalIgnoreCase) Then
            Dim dat22 As Date = Date.Parse(EndDtTxt.Value)
            Dim dat23 As Date = Date.Parse(StartDtTxt.Value)
            Dim y As Long = DateDiff(DateInterval.Day, dat23, dat22)
            ' The same day count as above, written into the template's days box.
            ProjectDaysTextBox.Text = y
            ProjectSupervisorTextBox.Text = SupervoicerTxt.Text
            ProjectAssignedPersonsTextBox.Text = AssignedPersTxt.Text
            ProjectEstimatedAmtTextBox.Text = EstimatedAmtTxt.Text
            ProjectNotesTextBox.Text = ProjectDescripTxt.Text

            ' The order matters. Validate commits the control being edited, EndEdit pushes the box
            ' values into the current row, and only then can Update find changed rows to write
            ' back.
            Validate()
            ProjectItemHeadBindingSource.EndEdit()
            ProjectItemHeadTableAdapter.Update(DordaFenDBDataSet)
        End If
        ' The ProjectHead insert always runs, whichever template branch was taken above.
        Dim sqlconnection1 As New SqlConnection(MdiMainFrm.DTConText.Text & ";Persist Security Info=True")
        Dim command1 As New SqlCommand("insert into ProjectHead
(ProjectDescription,
ProjectCustomer,
ProjectCustomerAddress,
ProjectCustomerMobile,
ProjectLocation,
ProjectStartDate,
ProjectEndDate,
ProjectActulDate,
ProjectStatus,
ProjectEstimatedAmount,
ProjectActualAmount,
ProjectCost,
ProjectTaxClass,
ProjectTaxPer,
ProjectCollectedAmount,
ProjectBalanceAmount,
ProjectSupervaisor,
ProjectReference,
ProjectDetails,
ProjectFinishedInv,
ProjectInvDate,
ProjectProfit,
FinishedPer,
ProjBranch,
ProjVcNo,
ProjectAssignedPersons,
ProjectCustom1,
ProjectCustom2,
ProjectCustom3,
ProjectCustom4,
ProjectCustom5,
ProjectRefNo,
ProjectWIPCategory)



values(



@MProjectDescription,
@MProjectCustomer,
@MProjectCustomerAddress,
@MProjectCustomerMobile,
@MProjectLocation,
@MProjectStartDate,
@MProjectEndDate,
@MProjectActulDate,
@MProjectStatus,
@MProjectEstimatedAmount,
@MProjectActualAmount,
@MProjectCost,
@MProjectTaxClass,
@MProjectTaxPer,
@MProjectCollectedAmount,
@MProjectBalanceAmount,
@MProjectSupervaisor,
@MProjectReference,
@MProjectDetails,
@MProjectFinishedInv,
@MProjectInvDate,
@MProjectProfit,
@MFinishedPer,
@MProjBranch,
@MProjVcNo,
@MProjectAssignedPersons,
@MProjectCustom1,
@MProjectCustom2,
@MProjectCustom3,
@MProjectCustom4,
@MProjectCustom5,
@MProjectRefNo,
@MProjectWIPCategory)", sqlconnection1)
        command1.Parameters.Add("@MProjectDescription", SqlDbType.VarChar).Value = ProjectNameTxt.Text
        command1.Parameters.Add("@MProjectCustomer", SqlDbType.VarChar).Value = CustomerNameTxt.Text
        command1.Parameters.Add("@MProjectCustomerAddress", SqlDbType.VarChar).Value = CustomerAddress.Text
        command1.Parameters.Add("@MProjectCustomerMobile", SqlDbType.VarChar).Value = CustomerContactTxt.Text
        command1.Parameters.Add("@MProjectLocation", SqlDbType.VarChar).Value = ProjectLocationTxt.Text
        command1.Parameters.Add("@MProjectStartDate", SqlDbType.Date).Value = StartDtTxt.Value
        command1.Parameters.Add("@MProjectEndDate", SqlDbType.Date).Value = EndDtTxt.Value
        ' The actual date and the invoice date both start as the planned end date.
        command1.Parameters.Add("@MProjectActulDate", SqlDbType.Date).Value = EndDtTxt.Value
        ' The status is "InTake" while the WIP selection or WIP dashboard form is open, and
        ' "Pending" otherwise.
        If SelectWIP.Visible Or WIP_Dashboard.Visible Then
            command1.Parameters.Add("@MProjectStatus", SqlDbType.VarChar).Value = "InTake"
        Else
            command1.Parameters.Add("@MProjectStatus", SqlDbType.VarChar).Value = "Pending"
        End If
        command1.Parameters.Add("@MProjectEstimatedAmount", SqlDbType.Money).Value = Val(EstimatedAmtTxt.Text)
        ' Amounts not yet known at creation start at 0, while the finished invoice and percent
        ' fields are the text "0".
        command1.Parameters.Add("@MProjectActualAmount", SqlDbType.Money).Value = 0
        command1.Parameters.Add("@MProjectCost", SqlDbType.Money).Value = 0
        command1.Parameters.Add("@MProjectTaxClass", SqlDbType.VarChar).Value = ""
        command1.Parameters.Add("@MProjectTaxPer", SqlDbType.Money).Value = 0
        command1.Parameters.Add("@MProjectCollectedAmount", SqlDbType.Money).Value = 0
        command1.Parameters.Add("@MProjectBalanceAmount", SqlDbType.Money).Value = 0
        command1.Parameters.Add("@MProjectSupervaisor", SqlDbType.VarChar).Value = SupervoicerTxt.Text
        command1.Parameters.Add("@MProjectReference", SqlDbType.VarChar).Value = ProjectRefTxt.Text
        command1.Parameters.Add("@MProjectDetails", SqlDbType.VarChar).Value = ProjectDescripTxt.Text
        command1.Parameters.Add("@MProjectFinishedInv", SqlDbType.VarChar).Value = "0"
        command1.Parameters.Add("@MProjectInvDate", SqlDbType.Date).Value = EndDtTxt.Value
        command1.Parameters.Add("@MProjectProfit", SqlDbType.Money).Value = 0
        command1.Parameters.Add("@MFinishedPer", SqlDbType.VarChar).Value = "0"
        command1.Parameters.Add("@MProjBranch", SqlDbType.VarChar).Value = MdiMainFrm.branchlbl.Text
        ' The reserved number is stored as an integer, for example Val("42") gives 42.
        command1.Parameters.Add("@MProjVcNo", SqlDbType.Int).Value = Val(ProjectNoTxt.Text)
        command1.Parameters.Add("@MProjectAssignedPersons", SqlDbType.VarChar).Value = AssignedPersTxt.Text
        command1.Parameters.Add("@MProjectCustom1", SqlDbType.VarChar).Value = Custom1Txt.Text
        command1.Parameters.Add("@MProjectCustom2", SqlDbType.VarChar).Value = Custom2Txt.Text
        command1.Parameters.Add("@MProjectCustom3", SqlDbType.VarChar).Value = Custom3Txt.Text
        command1.Parameters.Add("@MProjectCustom4", SqlDbType.VarChar).Value = Custom4Txt.Text
        command1.Parameters.Add("@MProjectCustom5", SqlDbType.VarChar).Value = Custom5Txt.Text
        command1.Parameters.Add("@MProjectRefNo", SqlDbType.VarChar).Value = JobRefNoTXT.Text
        command1.Parameters.Add("@MProjectWIPCategory", SqlDbType.VarChar).Value = ComboBox1.Text
        If sqlconnection1.State = ConnectionState.Open Then
            sqlconnection1.Close()
        End If
        sqlconnection1.Open()

        ' As with the template insert, a row count other than one only shows a message.
        If command1.ExecuteNonQuery() = 1 Then

        Else
            MsgBox("Error")
        End If
        sqlconnection1.Close()
        ' SaveNotes is called whether or not the insert above reported one row.
        SaveNotes()
        ' The number is handed over through ProjectPrint's own text box before it opens.
        ' ShowDialog blocks until the print form closes.
        ProjectPrint.ProjectNoTxt.Text = ProjectNoTxt.Text
        ProjectPrint.ShowDialog()
        ' After printing, open list forms are refreshed: the dashboard's timer is switched on, and
        ' SelectWIP is refilled with this branch's projects whose status is not "Closed".
        If ProjectDashboard.Visible = True Then
            ProjectDashboard.Timer1.Enabled = True
        End If
        If SelectWIP.Visible = True Then
            SelectWIP.ProjectHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            SelectWIP.ProjectHeadTableAdapter.FillByStatusNotEqualBranch(SelectWIP.DordaFenDBDataSet.ProjectHead, "Closed", MdiMainFrm.branchlbl.Text)
        End If
        Me.Close()
        ' Clears every SqlConnection pool, not just the pools used by this form.
        SqlConnection.ClearAllPools()
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Marks the party selection as "Customer" before showing it above other windows.
        PartySelection.MoveLbl.Text = "Customer"
        PartySelection.Show()
        PartySelection.TopMost = True
    End Sub

    Private Sub LinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        ' This link and LinkLabel3 differ only in the projectselLBL text ("Supervisor" here,
        ' "Assigned" there). Both open LedgerHead as a child of the main MDI form with VCTemp set
        ' to "Employees".
        MdiMainFrm.VCTemp.Text = "Employees"

        LedgerHead.MdiParent = MdiMainFrm

        LedgerHead.projectselLBL.Text = "Supervisor"
        LedgerHead.Show()
    End Sub

    Private Sub LinkLabel3_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        MdiMainFrm.VCTemp.Text = "Employees"

        LedgerHead.MdiParent = MdiMainFrm

        LedgerHead.projectselLBL.Text = "Assigned"
        LedgerHead.Show()

    End Sub

    Private Sub ProjectNameTxt_TextChanged(sender As Object, e As EventArgs) Handles ProjectNameTxt.TextChanged
        ' Apostrophes are doubled inside the LIKE pattern, so O'Neil becomes '%O''Neil%'. An empty
        ' name leaves the previous filter in place, but the check below hides the grid.
        If ProjectNameTxt.Text <> "" Then ProjectItemHeadBindingSource.Filter = "ProjectDescription Like '%" & ProjectNameTxt.Text.Replace("'", "''") & "%'"
        ' RowCount is compared with the string "0", which VB converts to a number; the grid shows
        ' only while the filter leaves rows.
        If Not ProjectItemHeadDataGridView.RowCount = "0" Then
            ProjectItemHeadDataGridView.Visible = True
        Else
            ProjectItemHeadDataGridView.Visible = False
        End If
        If ProjectNameTxt.Text = "" Then
            ProjectItemHeadDataGridView.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' It has no Handles clause, so it runs only where it is attached to a KeyDown event at run
    ''' time.
    ''' </summary>
    Private Sub NewProject_KeyDown(sender As Object, e As KeyEventArgs)
        If e.KeyCode = Keys.Down And ProjectItemHeadDataGridView.Visible = True Then
            ProjectItemHeadDataGridView.Focus()
        End If

        If e.KeyCode = Keys.Enter And ProjectItemHeadDataGridView.Visible = True Then
            ' The name comes from the first cell of the current grid row. The days, people, amount
            ' and notes come from the template text boxes.
            ProjectNameTxt.Text = ProjectItemHeadDataGridView.CurrentRow.Cells(0).Value

            Dim c As Integer = Val(ProjectDaysTextBox.Text)
            ' The end date is the start date plus the template days: the 1st plus 10 gives the
            ' 11th, and empty days give 0.
            EndDtTxt.Value = StartDtTxt.Value.AddDays(c)
            SupervoicerTxt.Text = ProjectSupervisorTextBox.Text
            AssignedPersTxt.Text = ProjectAssignedPersonsTextBox.Text
            EstimatedAmtTxt.Text = ProjectEstimatedAmtTextBox.Text
            ProjectDescripTxt.Text = ProjectNotesTextBox.Text

            ' Builds a composite format from the company's decimal setting. If the setting held
            ' N2, 1234.5 becomes "1,234.50" and then "1234.50" once the comma is removed.
            Dim ReString1 = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
            If EstimatedAmtTxt.Text = "" Then
                EstimatedAmtTxt.Text = 0
            End If
            EstimatedAmtTxt.Text = String.Format(ReString1, CDbl(EstimatedAmtTxt.Text))
            EstimatedAmtTxt.Text = EstimatedAmtTxt.Text.Replace(",", String.Empty)

            ProjectItemHeadDataGridView.Visible = False
        End If


        ' Because the grid was just hidden above, the same Enter that picks a template also moves
        ' on with Tab. Enter is left to ProjectDescripTxt when that box has focus.
        If e.KeyCode = Keys.Enter And ProjectItemHeadDataGridView.Visible = False And ProjectDescripTxt.Focused = False Then
            SendKeys.Send("{TAB}")
            e.Handled = True
        End If
    End Sub

    Private Sub StartDtTxt_ValueChanged(sender As Object, e As EventArgs) Handles StartDtTxt.ValueChanged

    End Sub

    Private Sub StartDtTxt_LostFocus(sender As Object, e As EventArgs) Handles StartDtTxt.LostFocus
        ' Recomputes the end date from whatever day count the template box holds, which is 0 when
        ' no template was picked.
        Dim c As Integer = Val(ProjectDaysTextBox.Text)
        EndDtTxt.Value = StartDtTxt.Value.AddDays(c)
    End Sub

    Private Sub EstimatedAmtTxt_TextChanged(sender As Object, e As EventArgs) Handles EstimatedAmtTxt.TextChanged

    End Sub

    Private Sub EstimatedAmtTxt_LostFocus(sender As Object, e As EventArgs) Handles EstimatedAmtTxt.LostFocus
        Dim ReString1 = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"
        ' Empty or non-numeric text becomes 0 first, so the CDbl below always gets a number.
        If EstimatedAmtTxt.Text = "" OrElse Not IsNumeric(EstimatedAmtTxt.Text) Then
            EstimatedAmtTxt.Text = 0
        End If
        EstimatedAmtTxt.Text = String.Format(ReString1, CDbl(EstimatedAmtTxt.Text))
        ' Group separators are removed because later saves read the amount with Val, and
        ' Val("1,234.50") gives only 1.
        EstimatedAmtTxt.Text = EstimatedAmtTxt.Text.Replace(",", String.Empty)
    End Sub

    Private Sub JobRefNoTXT_TextChanged(sender As Object, e As EventArgs) Handles JobRefNoTXT.TextChanged

    End Sub

    Private Sub JobRefNoTXT_LostFocus(sender As Object, e As EventArgs) Handles JobRefNoTXT.LostFocus
        ' Dummy stays Nothing when no matching reference exists.
        Dim MyString As String = JobRefNoTXT.Text, Denied As String, Dummy As String
        Denied = "!@#$%^&*()_+=~`*-[{]}|\;:'<,>.?/"
        Dim I As Integer
        ' Mid and InStr are 1-based. Each listed punctuation character becomes a space, and then
        ' all spaces are removed: "AB-12/3" becomes "AB 12 3" and then "AB123".
        For I = 1 To Len(MyString)
            If InStr(Denied, Mid(MyString, I, 1)) <> 0 Then Mid(MyString, I, 1) = " "
        Next
        JobRefNoTXT.Text = MyString

        JobRefNoTXT.Text = JobRefNoTXT.Text.Replace(" ", "")
        ' The duplicate check runs on the cleaned text, because that is the form that gets stored.
        con2.ConnectionString = Form1.DTConText.Text
        If con2.State = ConnectionState.Open Then
            con2.Close()
        End If
        con2.Open()
        cmd2 = con2.CreateCommand
        cmd2.CommandType = CommandType.Text
        cmd2.CommandText = "Select ProjectRefNo FROM ProjectHead WHERE ProjectRefNo = @ProjectRefNo"
        cmd2.Parameters.Add("@ProjectRefNo", SqlDbType.VarChar).Value = JobRefNoTXT.Text
        cmd2.ExecuteNonQuery()
        Dim DR1 As SqlDataReader = cmd2.ExecuteReader
        If DR1.Read Then
            Dummy = DR1.Item(0).ToString
        End If
        con2.Close()
        ' When no row was found, Dummy is Nothing, which VB compares equal to "". The inner check
        ' therefore keeps an empty reference from being flagged as a duplicate.
        If JobRefNoTXT.Text = Dummy Then
            If Not JobRefNoTXT.Text = "" Then
                MsgBox("This reccord already exist")
                JobRefNoTXT.Text = ""
            End If
        End If
    End Sub
End Class
End Namespace
