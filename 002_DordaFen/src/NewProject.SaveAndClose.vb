' Saves a new project from this form: after checking four required boxes, it takes the next number
' from the branch counter in VoucherSettingTBL, makes sure a ProjectItemHead row exists for the
' project name, writes the ProjectHead row and then a WIPNotes entry. ProjectNoTxt is the shared
' state between these steps: the counter step sets it, and both the ProjectHead insert and
' SaveNotes read it, so the counter step must come first. Each database step opens its own
' connection and closes it before the next begins. After saving, any open dashboard or WIP list is
' refreshed and the form closes.
Imports System.Data.SqlClient
Imports Microsoft.Reporting.WinForms
Imports System.Drawing.Printing
Imports System.Data.OleDb
Namespace Global.DordaFen
Partial Public Class NewProject
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Nothing is written unless all four required boxes hold text; an empty one only shows a
    ''' message. The steps run in a fixed order: number, item-head lookup, item-head insert or
    ''' template update, project insert, then the note.
    ''' </summary>
    Private Sub SaveAndClose_Click(sender As Object, e As EventArgs) Handles SaveAndClose.Click


        If ProjectNoTxt.Text = "" Or ProjectNameTxt.Text = "" Or CustomerNameTxt.Text = "" Or CustomerAddress.Text = "" Then

            MsgBox("Please Fill Completely")
        Else


            Dim PNO As String

            'Fetch New Project No
L1:
            ' PNO is reset on every pass, so a retry that finds no row does not reuse the value
            ' from the previous pass.
            PNO = Nothing
            con23.ConnectionString = Form1.DTConText.Text
            ' The same connection is reused on each pass, and Open throws on a connection that is
            ' already open, so it is closed first.
            If (con23.State = ConnectionState.Open) Then
                con23.Close()
            End If
            con23.Open()


            ' A fresh command on each pass keeps the @VoucherBranch parameter from being added a
            ' second time when the loop repeats.
            cmd23 = con23.CreateCommand
            cmd23.CommandType = CommandType.Text
            cmd23.CommandText = "SELECT LastINVNo FROM VoucherSettingTBL WHERE VoucherName = 'Project' and VoucherBranch = @VoucherBranch"
            cmd23.Parameters.Add("@VoucherBranch", SqlDbType.VarChar).Value = MdiMainFrm.branchlbl.Text
            cmd23.ExecuteNonQuery()

            Dim DR23 As SqlDataReader
            DR23 = cmd23.ExecuteReader

            ' With no settings row for this branch, PNO stays Nothing; with a NULL LastINVNo, the
            ' reader gives an empty string instead.
            If DR23.Read Then

                PNO = DR23(0).ToString

            End If
            con23.Close()
            ' Val keeps only the leading number, so "41" gives 42, "12A" gives 13, and an empty,
            ' missing or non-numeric value gives 1.
            ProjectNoTxt.Text = Val(PNO) + 1
            con16.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
            If (con16.State = ConnectionState.Open) Then
                con16.Close()
            End If
            con16.Open()
            cmd16 = con16.CreateCommand
            cmd16.CommandType = CommandType.Text
            ' The branch counter is advanced here, before any project row is written. A later
            ' failed insert leaves this number consumed. The same text is reused for ProjVcNo and
            ' for the note's WIPNoteNo.
            ' It is written only if it still holds the value read; otherwise another save took
            ' that number and the count is read again.
            cmd16.CommandText = "Update VoucherSettingTBL SET LastINVNo = @LastINVNo where VoucherName = 'Project'and VoucherBranch = @VoucherBranch and ISNULL(LastINVNo, '') = @OldINVNo"
            cmd16.Parameters.Add("@LastINVNo", SqlDbType.VarChar).Value = ProjectNoTxt.Text
            ' A Nothing PNO is compared as an empty string, which matches a NULL counter through
            ' ISNULL.
            cmd16.Parameters.Add("@OldINVNo", SqlDbType.VarChar).Value = If(PNO, "")
            cmd16.Parameters.Add("@VoucherBranch", SqlDbType.VarChar).Value = MdiMainFrm.branchlbl.Text
            Dim UpdatedRows As Integer = cmd16.ExecuteNonQuery()
            con16.Close()
            ' Zero rows with a value read means another save changed the counter in between, so
            ' the loop starts again. When PNO is Nothing there was no settings row, so no retry
            ' happens and number 1 is used without being stored.
            If UpdatedRows = 0 And PNO IsNot Nothing Then GoTo L1


            ' Any error in the item-head lookup jumps to label e with DescriptionTxt still empty,
            ' so the name is then treated as new and an item head is inserted for it.
            On Error GoTo e
            DescriptionTxt.Text = ""
            conpro.ConnectionString = MdiMainFrm.DTConText.Text & ";Persist Security Info=True"
            If (conpro.State = ConnectionState.Open) Then
                conpro.Close()
            End If
            conpro.Open()
            cmdpro = conpro.CreateCommand
            cmdpro.CommandType = CommandType.Text
            ' This looks for an item head with exactly this name; a match fills DescriptionTxt,
            ' which decides below whether a new item head is inserted.
            cmdpro.CommandText = "SELECT ProjectDescription FROM ProjectItemHead where ProjectDescription = @ProjectDescription"
            cmdpro.Parameters.Add("@ProjectDescription", SqlDbType.VarChar).Value = ProjectNameTxt.Text
            cmdpro.ExecuteNonQuery()

            Dim DRpro As SqlDataReader
            DRpro = cmdpro.ExecuteReader

            If DRpro.Read = True Then


                DescriptionTxt.Text = DRpro(0).ToString


            End If
            conpro.Close()


e:
            ' Error trapping ends here, so failures in the inserts below are raised normally. The
            ' lookup connection is closed again in case the jump happened before the Close above.
            On Error GoTo 0
            If conpro.State = ConnectionState.Open Then conpro.Close()


            ' Only a name with no item head gets one. The day count is End minus Start in whole
            ' days, so an end nine days after the start stores 9, and an end before the start
            ' stores a negative number. For day intervals, DateDiff ignores the week arguments.
            If DescriptionTxt.Text = "" Then
                Dim date1 As Date = Date.Parse(EndDtTxt.Value)
                Dim date2 As Date = Date.Parse(StartDtTxt.Value)
                Dim ts As Long
                ts = DateDiff(DateInterval.Day, date2, date1, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)

                datedefrtxt.Text = ts


                Dim conpro1 As New SqlConnection(MdiMainFrm.DTConText.Text & ";Persist Security Info=True")
                Dim cmdpro1 As SqlCommand
                cmdpro1 = New SqlCommand("insert into ProjectItemHead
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
@PProjectNotes)", conpro1)


                cmdpro1.Parameters.Add("@PProjectDescription", SqlDbType.VarChar).Value = ProjectNameTxt.Text

                ' The day count goes in as the text held in datedefrtxt. The estimate goes through
                ' Val, so a blank or non-numeric box stores 0.
                cmdpro1.Parameters.Add("@PProjectDays", SqlDbType.VarChar).Value = datedefrtxt.Text
                cmdpro1.Parameters.Add("@PProjectSupervisor", SqlDbType.VarChar).Value = SupervoicerTxt.Text
                cmdpro1.Parameters.Add("@PProjectAssignedPersons", SqlDbType.VarChar).Value = AssignedPersTxt.Text
                cmdpro1.Parameters.Add("@PProjectEstimatedAmt", SqlDbType.Money).Value = Val(EstimatedAmtTxt.Text)
                cmdpro1.Parameters.Add("@PProjectNotes", SqlDbType.VarChar).Value = ProjectDescripTxt.Text

                If conpro1.State = ConnectionState.Open Then
                    conpro1.Close()
                End If
                conpro1.Open()


                ' 1 row will be affected if the insert operation is successful.
                Dim RowAffected As Integer = cmdpro1.ExecuteNonQuery()

                ' Any count other than one row only shows a generic message; the save still goes
                ' on to the project insert.
                If (RowAffected = 1) Then
                Else
                    MsgBox("Error")
                End If


                conpro1.Close()
            End If


            ' When the bound item record is the template of this project's name, the form values
            ' are copied into its bound fields and saved through the table adapter.
            If ProjectDescriptionTextBox.Text = "" Or Not String.Equals(ProjectDescriptionTextBox.Text, ProjectNameTxt.Text, StringComparison.OrdinalIgnoreCase) Then
            Else

                ' The same whole-day difference is computed again here, this time for the bound
                ' ProjectDaysTextBox.
                Dim date1 As Date = Date.Parse(EndDtTxt.Value)
                Dim date2 As Date = Date.Parse(StartDtTxt.Value)
                Dim ts As Long
                ts = DateDiff(DateInterval.Day, date2, date1, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
                ProjectDaysTextBox.Text = ts

                ProjectSupervisorTextBox.Text = SupervoicerTxt.Text
                ProjectAssignedPersonsTextBox.Text = AssignedPersTxt.Text
                ProjectEstimatedAmtTextBox.Text = EstimatedAmtTxt.Text
                ProjectNotesTextBox.Text = ProjectDescripTxt.Text
                ' Validate and EndEdit commit the copied values into the binding source's current
                ' row; without EndEdit the row stays in edit and Update would not send the new
                ' values.
                Me.Validate()
                ProjectItemHeadBindingSource.EndEdit()

                ' Update sends the pending changes of the dataset's ProjectItemHead table to the
                ' database.
                ProjectItemHeadTableAdapter.Update(DordaFenDBDataSet)

            End If

            ' The project row is inserted in every case, whether the item head was found, inserted
            ' or updated above.
            Dim con54 As New SqlConnection(MdiMainFrm.DTConText.Text & ";Persist Security Info=True")
            Dim cmd54 As SqlCommand

            cmd54 = New SqlCommand("insert into ProjectHead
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
@MProjectWIPCategory)", con54)

            cmd54.Parameters.Add("@MProjectDescription", SqlDbType.VarChar).Value = ProjectNameTxt.Text
            cmd54.Parameters.Add("@MProjectCustomer", SqlDbType.VarChar).Value = CustomerNameTxt.Text
            cmd54.Parameters.Add("@MProjectCustomerAddress", SqlDbType.VarChar).Value = CustomerAddress.Text
            cmd54.Parameters.Add("@MProjectCustomerMobile", SqlDbType.VarChar).Value = CustomerContactTxt.Text
            cmd54.Parameters.Add("@MProjectLocation", SqlDbType.VarChar).Value = ProjectLocationTxt.Text
            cmd54.Parameters.Add("@MProjectStartDate", SqlDbType.Date).Value = StartDtTxt.Value
            cmd54.Parameters.Add("@MProjectEndDate", SqlDbType.Date).Value = EndDtTxt.Value
            ' The actual date and, further down, the invoice date both start as the planned end
            ' date. The amount, cost, tax, profit and finished fields start at zero or "0".
            cmd54.Parameters.Add("@MProjectActulDate", SqlDbType.Date).Value = EndDtTxt.Value
            ' A project saved while the WIP list or the WIP dashboard is open starts as InTake;
            ' otherwise it starts as Pending.
            If SelectWIP.Visible = True Or WIP_Dashboard.Visible = True Then
                cmd54.Parameters.Add("@MProjectStatus", SqlDbType.VarChar).Value = "InTake"
            Else

                cmd54.Parameters.Add("@MProjectStatus", SqlDbType.VarChar).Value = "Pending"
            End If
            cmd54.Parameters.Add("@MProjectEstimatedAmount", SqlDbType.Money).Value = Val(EstimatedAmtTxt.Text)
            cmd54.Parameters.Add("@MProjectActualAmount", SqlDbType.Money).Value = 0
            cmd54.Parameters.Add("@MProjectCost", SqlDbType.Money).Value = 0
            cmd54.Parameters.Add("@MProjectTaxClass", SqlDbType.VarChar).Value = ""
            cmd54.Parameters.Add("@MProjectTaxPer", SqlDbType.Money).Value = 0
            cmd54.Parameters.Add("@MProjectCollectedAmount", SqlDbType.Money).Value = 0
            cmd54.Parameters.Add("@MProjectBalanceAmount", SqlDbType.Money).Value = 0
            cmd54.Parameters.Add("@MProjectSupervaisor", SqlDbType.VarChar).Value = SupervoicerTxt.Text
            cmd54.Parameters.Add("@MProjectReference", SqlDbType.VarChar).Value = ProjectRefTxt.Text
            cmd54.Parameters.Add("@MProjectDetails", SqlDbType.VarChar).Value = ProjectDescripTxt.Text
            cmd54.Parameters.Add("@MProjectFinishedInv", SqlDbType.VarChar).Value = "0"
            cmd54.Parameters.Add("@MProjectInvDate", SqlDbType.Date).Value = EndDtTxt.Value
            cmd54.Parameters.Add("@MProjectProfit", SqlDbType.Money).Value = 0
            cmd54.Parameters.Add("@MFinishedPer", SqlDbType.VarChar).Value = "0"
            cmd54.Parameters.Add("@MProjBranch", SqlDbType.VarChar).Value = MdiMainFrm.branchlbl.Text
            ' ProjVcNo is the counter value taken above, sent as an integer, so it matches the
            ' number written into the counter and into the note.
            cmd54.Parameters.Add("@MProjVcNo", SqlDbType.Int).Value = Val(ProjectNoTxt.Text)
            cmd54.Parameters.Add("@MProjectAssignedPersons", SqlDbType.VarChar).Value = AssignedPersTxt.Text
            cmd54.Parameters.Add("@MProjectCustom1", SqlDbType.VarChar).Value = Custom1Txt.Text
            cmd54.Parameters.Add("@MProjectCustom2", SqlDbType.VarChar).Value = Custom2Txt.Text
            cmd54.Parameters.Add("@MProjectCustom3", SqlDbType.VarChar).Value = Custom3Txt.Text
            cmd54.Parameters.Add("@MProjectCustom4", SqlDbType.VarChar).Value = Custom4Txt.Text
            cmd54.Parameters.Add("@MProjectCustom5", SqlDbType.VarChar).Value = Custom5Txt.Text
            cmd54.Parameters.Add("@MProjectRefNo", SqlDbType.VarChar).Value = JobRefNoTXT.Text
            cmd54.Parameters.Add("@MProjectWIPCategory", SqlDbType.VarChar).Value = ComboBox1.Text

            If con54.State = ConnectionState.Open Then
                con54.Close()
            End If
            con54.Open()


            ' 1 row will be affected if the insert operation is successful.
            Dim RowsAffected1 As Integer = cmd54.ExecuteNonQuery()

            If (RowsAffected1 = 1) Then
            Else
                ' Any count other than one row shows the message, yet the note is still written
                ' and the form still closes.
                MsgBox("Error")
            End If


            con54.Close()
            ' The note takes its number from ProjectNoTxt, so it must run after the counter step
            ' and before the form closes; its return value is not used.
            Call SaveNotes()

            If ProjectDashboard.Visible = True Then
                ' Only a visible dashboard is touched, and only by switching its timer on.
                ProjectDashboard.Timer1.Enabled = True

            End If
            If SelectWIP.Visible = True Then

                ' The list's adapter is pointed at the Form1 connection string before the refill,
                ' which passes "Closed" and the current branch, so the new project can appear in
                ' the open list.
                SelectWIP.ProjectHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                SelectWIP.ProjectHeadTableAdapter.FillByStatusNotEqualBranch(SelectWIP.DordaFenDBDataSet.ProjectHead, "Closed", MdiMainFrm.branchlbl.Text)
            End If

            Close()
            ' Clearing all pools drops idle pooled connections, so the next connection opened
            ' anywhere starts a new physical one.
            SqlConnection.ClearAllPools()
        End If

    End Sub

    ''' <summary>
    ''' Writes one "Created" note carrying the new project number, the branch and the current user.
    ''' Any exception is shown in a message box and swallowed, so the caller always carries on; the
    ''' function returns Nothing.
    ''' </summary>
    Private Function SaveNotes() As String
        Try
            Using con As New SqlConnection(Form1.DTConText.Text & ";Persist Security Info=True")
                con.Open()

                Dim insertQuery As String = "INSERT INTO WIPNotes (WIPNoteNo, WIPNoteBranch, WIPNoteDatetime, WIPNoteUser, WIPNoteAction, WIPNoteDetails) VALUES (@WIPNoteNo, @WIPNoteBranch, @WIPNoteDatetime, @WIPNoteUser, @WIPNoteAction, @WIPNoteDetails)"

                Using cmd As New SqlCommand(insertQuery, con)
                    cmd.Parameters.Add("@WIPNoteNo", SqlDbType.VarChar, 100).Value = ProjectNoTxt.Text
                    cmd.Parameters.Add("@WIPNoteBranch", SqlDbType.VarChar, 100).Value = MdiMainFrm.branchlbl.Text
                    ' The timestamp is stored as text as day/month/year with a 12-hour clock, so
                    ' quarter past three in the afternoon ends in "03:15:00 PM". Ordering by this
                    ' column is therefore by text, not by time.
                    cmd.Parameters.Add("@WIPNoteDatetime", SqlDbType.VarChar, 100).Value = DateTime.Now.ToString("dd/MM/yyyy hh:mm:ss tt")
                    cmd.Parameters.Add("@WIPNoteUser", SqlDbType.VarChar, 50).Value = MdiMainFrm.UserLBL.Text
                    cmd.Parameters.Add("@WIPNoteAction", SqlDbType.VarChar, 50).Value = "Created"
                    cmd.Parameters.Add("@WIPNoteDetails", SqlDbType.VarChar).Value = "New WIP Created"

                    cmd.ExecuteNonQuery()
                End Using
            End Using
        Catch ex As Exception
            ' Handle exceptions here
            MessageBox.Show(ex.Message)
        End Try

    End Function

    Private Sub Button1_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs)


    End Sub

    Private Sub Button12_Click(sender As Object, e As EventArgs)

    End Sub


End Class
End Namespace
