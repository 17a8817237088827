' Saves a new project entered on the NewProject form, and opens lookup forms for picking a
' customer or a supervisor. Both save buttons follow the same path. They read the branch's last
' 'Project' number from VoucherSettingTBL, add one and write it back. They then add a
' ProjectItemHead row only when none exists with the project name, push any edits in the
' ProjectItemHead text boxes through the table adapter, and insert the ProjectHead row that
' carries the new number. The counter is written before any project row, so it stays advanced even
' if a later insert does not go through. The print button also hands the number to ProjectPrint
' and waits for that dialog before closing.
Imports System.Data.SqlClient

Partial Public Class NewProject
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs the whole save on the UI thread as a chain of blocking queries, most of them on a
    ''' connection opened and closed just for that step, then closes the form.
    ''' </summary>
    Private Sub SaveAndClose_Click(sender As Object, e As EventArgs) Handles SaveAndClose.Click
        ' Or evaluates all four tests. One empty box shows the prompt and stops before the counter
        ' is read, so no number is used up. ProjectNoTxt only has to be non-empty to pass, because
        ' its contents are replaced by the reserved number below.
        If ProjectNoTxt.Text = "" Or ProjectNameTxt.Text = "" Or CustomerNameTxt.Text = "" Or CustomerAddress.Text = "" Then

            MsgBox("Please Fill Completely")
        Else

            Dim DTLstVCNoNJ As String
            ' con23 is shared across clicks and takes its connection text from Form1, while the
            ' ProjectItemHead and ProjectHead steps below use MdiMainFrm's connection text.
            con23.ConnectionString = Form1.DTConText.Text
            If con23.State = ConnectionState.Open Then con23.Close()
            con23.Open()
            cmd23 = con23.CreateCommand
            cmd23.CommandType = CommandType.Text
            ' Each branch has its own counter row, picked by the branch name shown in
            ' MdiMainFrm.branchlbl.
            cmd23.CommandText = "SELECT LastINVNo FROM VoucherSettingTBL WHERE VoucherName = 'Project' and VoucherBranch = @VoucherBranch"
            cmd23.Parameters.AddWithValue("@VoucherBranch", MdiMainFrm.branchlbl.Text)
            ' ExecuteNonQuery runs the SELECT once and its result is discarded; the reader on the
            ' next lines runs it again to get the value.
            cmd23.ExecuteNonQuery()
            Dim DR23 As SqlDataReader
            DR23 = cmd23.ExecuteReader
            ' Only the first column of the first row is used. When no settings row matches,
            ' DTLstVCNoNJ is left unassigned, and the open reader is closed along with con23.
            If DR23.Read Then
                DTLstVCNoNJ = DR23(0).ToString
            End If
            con23.Close()


            ' Val reads the leading number of the stored text and one is added: a stored LastINVNo
            ' of "41" gives 42, shown as "42". From here on this box is the one source of the
            ' number for both the counter update and ProjVcNo.
            ProjectNoTxt.Text = Val(DTLstVCNoNJ) + 1

            con16.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
            If con16.State = ConnectionState.Open Then con16.Close()
            con16.Open()
            cmd16 = con16.CreateCommand
            cmd16.CommandType = CommandType.Text
            ' Writes the new number back as the branch's LastINVNo before any project row exists,
            ' which reserves it for this save. If the branch has no 'Project' row, the update
            ' changes no rows.
            cmd16.CommandText = "Update VoucherSettingTBL SET LastINVNo = @LastINVNo where VoucherName = 'Project'and VoucherBranch = @VoucherBranch"
            cmd16.Parameters.AddWithValue("@LastINVNo", ProjectNoTxt.Text)
            cmd16.Parameters.AddWithValue("@VoucherBranch", MdiMainFrm.branchlbl.Text)
            cmd16.ExecuteNonQuery()
            con16.Close()


            ' From here until the Last label, any runtime error jumps straight to Last.
            ' DescriptionTxt is cleared first, so an error during the lookup leaves it empty and
            ' the ProjectItemHead insert below still runs.
            On Error GoTo Last
            Me.DescriptionTxt.Text = ""

            conpro.ConnectionString = MdiMainFrm.DTConText.Text & ";Persist Security Info=True"
            If conpro.State = ConnectionState.Open Then conpro.Close()
            conpro.Open()

            cmdpro = conpro.CreateCommand
            cmdpro.CommandType = CommandType.Text
            ' Looks for a ProjectItemHead row whose description equals the project name exactly. A
            ' hit is copied into DescriptionTxt, which then acts as the flag that skips the
            ' insert.
            cmdpro.CommandText = "SELECT ProjectDescription FROM ProjectItemHead where ProjectDescription = @ProjectDescription"
            cmdpro.Parameters.AddWithValue("@ProjectDescription", ProjectNameTxt.Text)
            cmdpro.ExecuteNonQuery()
            Dim RSproD As SqlDataReader
            RSproD = cmdpro.ExecuteReader()
            If RSproD.Read() Then
                DescriptionTxt.Text = RSproD(0).ToString()

            End If
            conpro.Close()
' On Error GoTo 0 turns the jump off again, so later errors are raised normally. conpro is also
' closed after the label because the error path skips the Close inside the lookup.
Last:
            On Error GoTo 0
            If conpro.State = ConnectionState.Open Then conpro.Close()
            ' Empty means no matching ProjectItemHead row was found, or the lookup failed; in both
            ' cases a new row is added under the project name.
            If DescriptionTxt.Text = "" Then

                Dim DaysDateDiffNJ As Long

                Dim DateEndNJ As DateTime
                Dim DateStartNJ As DateTime
                DateEndNJ = DateTime.Parse(EndDtTxt.Value)
                DateStartNJ = DateTime.Parse(StartDtTxt.Value)
                ' DateDiff with DateInterval.Day gives the days from start to end. A start on the
                ' 1st and an end on the 11th at the same time of day give 10, and an end before
                ' the start gives a negative count.
                DaysDateDiffNJ = DateDiff(DateInterval.Day, DateStartNJ, DateEndNJ)
                ' The count passes through datedefrtxt as text and reaches ProjectDays as a
                ' VarChar value.
                datedefrtxt.Text = DaysDateDiffNJ

                Dim DordaFenDBDataSet3 = New SqlConnection(MdiMainFrm.DTConText.Text & ";Persist Security Info=True")
                Dim cmdItemhead3 = New SqlCommand("insert into ProjectItemHead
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
@PProjectNotes)", DordaFenDBDataSet3)

                cmdItemhead3.Parameters.Add("@PProjectDescription", SqlDbType.VarChar).Value = ProjectNameTxt.Text
                cmdItemhead3.Parameters.Add("@PProjectDays", SqlDbType.VarChar).Value = datedefrtxt.Text
                cmdItemhead3.Parameters.Add("@PProjectSupervisor", SqlDbType.VarChar).Value = SupervoicerTxt.Text
                cmdItemhead3.Parameters.Add("@PProjectAssignedPersons", SqlDbType.VarChar).Value = AssignedPersTxt.Text
                ' Val of the box is passed here, as in the ProjectHead insert below. Val turns
                ' "12abc" into 12 and text with no leading number into 0.
                cmdItemhead3.Parameters.Add("@PProjectEstimatedAmt", SqlDbType.Money).Value = Val(EstimatedAmtTxt.Text)
                cmdItemhead3.Parameters.Add("@PProjectNotes", SqlDbType.VarChar).Value = ProjectDescripTxt.Text

                If DordaFenDBDataSet3.State = ConnectionState.Open Then DordaFenDBDataSet3.Close()

                DordaFenDBDataSet3.Open()
                ' ExecuteNonQuery returns the number of rows written. Any other count than 1 only
                ' shows the generic message, and the save goes on to ProjectHead. A database
                ' exception is not caught here, since the error jump was switched off at Last.
                If cmdItemhead3.ExecuteNonQuery() = 1 Then

                Else

                    MsgBox("Error")
                End If
                DordaFenDBDataSet3.Close()
            End If
            ' Runs apart from the lookup above: when ProjectDescriptionTextBox has text, the other
            ' ProjectItemHead boxes are filled from the main fields. The insert and this update
            ' can therefore both happen in one click.
            If Not ProjectDescriptionTextBox.Text = "" Then

                Dim DaysDateDiffNJ As Long

                Dim DateEndNJ As DateTime
                Dim DateStartNJ As DateTime
                DateEndNJ = DateTime.Parse(EndDtTxt.Value)
                DateStartNJ = DateTime.Parse(StartDtTxt.Value)
                DaysDateDiffNJ = DateDiff(DateInterval.Day, DateStartNJ, DateEndNJ)
                ProjectDaysTextBox.Text = DaysDateDiffNJ
                ProjectSupervisorTextBox.Text = SupervoicerTxt.Text
                ProjectAssignedPersonsTextBox.Text = AssignedPersTxt.Text
                ProjectEstimatedAmtTextBox.Text = EstimatedAmtTxt.Text
                ProjectNotesTextBox.Text = ProjectDescripTxt.Text
                ' Validate checks the focused control, EndEdit commits the pending edit into the
                ' current row of DordaFenDBDataSet, and only then does Update send changed rows to
                ' the database. Calling Update first would miss edits still held in the boxes.
                Me.Validate()
                Me.ProjectItemHeadBindingSource.EndEdit()
                Me.ProjectItemHeadTableAdapter.Update(Me.DordaFenDBDataSet)

            End If
            ' The ProjectHead row is inserted whether or not ProjectItemHead was written. All 32
            ' columns use named parameters, so each @M name in the SQL needs a matching Add below;
            ' the order of the Add calls does not matter.
            Dim DordaFenDBDataSetProject = New SqlConnection(MdiMainFrm.DTConText.Text & ";Persist Security Info=True")
            Dim cmdProjectitem = New SqlCommand("insert into ProjectHead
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
ProjectRefNo)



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
@MProjectRefNo)", DordaFenDBDataSetProject)

            cmdProjectitem.Parameters.Add("@MProjectDescription", SqlDbType.VarChar).Value = ProjectNameTxt.Text
            cmdProjectitem.Parameters.Add("@MProjectCustomer", SqlDbType.VarChar).Value = CustomerNameTxt.Text
            cmdProjectitem.Parameters.Add("@MProjectCustomerAddress", SqlDbType.VarChar).Value = CustomerAddress.Text
            cmdProjectitem.Parameters.Add("@MProjectCustomerMobile", SqlDbType.VarChar).Value = CustomerContactTxt.Text
            cmdProjectitem.Parameters.Add("@MProjectLocation", SqlDbType.VarChar).Value = ProjectLocationTxt.Text
            ' The picker values go in as SQL dates, and the end date also fills the actual date
            ' and the invoice date.
            cmdProjectitem.Parameters.Add("@MProjectStartDate", SqlDbType.Date).Value = StartDtTxt.Value
            cmdProjectitem.Parameters.Add("@MProjectEndDate", SqlDbType.Date).Value = EndDtTxt.Value
            cmdProjectitem.Parameters.Add("@MProjectActulDate", SqlDbType.Date).Value = EndDtTxt.Value
            ' A new project starts as "Pending", with every money total at 0, an empty tax class
            ' and "0" for the finished invoice and finished percentage.
            cmdProjectitem.Parameters.Add("@MProjectStatus", SqlDbType.VarChar).Value = "Pending"
            cmdProjectitem.Parameters.Add("@MProjectEstimatedAmount", SqlDbType.Money).Value = Val(EstimatedAmtTxt.Text)
            cmdProjectitem.Parameters.Add("@MProjectActualAmount", SqlDbType.Money).Value = 0
            cmdProjectitem.Parameters.Add("@MProjectCost", SqlDbType.Money).Value = 0
            cmdProjectitem.Parameters.Add("@MProjectTaxClass", SqlDbType.VarChar).Value = ""
            cmdProjectitem.Parameters.Add("@MProjectTaxPer", SqlDbType.Money).Value = 0
            cmdProjectitem.Parameters.Add("@MProjectCollectedAmount", SqlDbType.Money).Value = 0
            cmdProjectitem.Parameters.Add("@MProjectBalanceAmount", SqlDbType.Money).Value = 0
            cmdProjectitem.Parameters.Add("@MProjectSupervaisor", SqlDbType.VarChar).Value = SupervoicerTxt.Text
            cmdProjectitem.Parameters.Add("@MProjectReference", SqlDbType.VarChar).Value = ProjectRefTxt.Text
            cmdProjectitem.Parameters.Add("@MProjectDetails", SqlDbType.VarChar).Value = ProjectDescripTxt.Text
            cmdProjectitem.Parameters.Add("@MProjectFinishedInv", SqlDbType.VarChar).Value = "0"
            cmdProjectitem.Parameters.Add("@MProjectInvDate", SqlDbType.Date).Value = EndDtTxt.Value
            cmdProjectitem.Parameters.Add("@MProjectProfit", SqlDbType.Money).Value = 0
            cmdProjectitem.Parameters.Add("@MFinishedPer", SqlDbType.VarChar).Value = "0"
            cmdProjectitem.Parameters.Add("@MProjBranch", SqlDbType.VarChar).Value = MdiMainFrm.branchlbl.Text
            ' The reserved number, for example "42" becoming 42 for the Int column, ties this row
            ' to the counter just written for the same branch stored in ProjBranch.
            cmdProjectitem.Parameters.Add("@MProjVcNo", SqlDbType.Int).Value = Val(ProjectNoTxt.Text)
            cmdProjectitem.Parameters.Add("@MProjectAssignedPersons", SqlDbType.VarChar).Value = AssignedPersTxt.Text
            cmdProjectitem.Parameters.Add("@MProjectCustom1", SqlDbType.VarChar).Value = Custom1Txt.Text
            cmdProjectitem.Parameters.Add("@MProjectCustom2", SqlDbType.VarChar).Value = Custom2Txt.Text
            cmdProjectitem.Parameters.Add("@MProjectCustom3", SqlDbType.VarChar).Value = Custom3Txt.Text
            cmdProjectitem.Parameters.Add("@MProjectCustom4", SqlDbType.VarChar).Value = Custom4Txt.Text
            cmdProjectitem.Parameters.Add("@MProjectCustom5", SqlDbType.VarChar).Value = Custom5Txt.Text
            cmdProjectitem.Parameters.Add("@MProjectRefNo", SqlDbType.VarChar).Value = JobRefNoTXT.Text
            If DordaFenDBDataSetProject.State = ConnectionState.Open Then DordaFenDBDataSetProject.Close()



            DordaFenDBDataSetProject.Open()
            ' A count other than 1 only shows the message; the steps below still run and the form
            ' closes.
            If cmdProjectitem.ExecuteNonQuery() = 1 Then

            Else

                MsgBox("Error")
            End If
            DordaFenDBDataSetProject.Close()


            ' Timer1 on the ProjectDashboard form is switched on before this form closes.
            ProjectDashboard.Timer1.Enabled = True
            Me.Close()
            ' ClearAllPools runs after Me.Close and empties every SqlConnection pool in the
            ' process, not only the ones this form used. The next connection opened anywhere then
            ' starts a new physical connection.
            SqlConnection.ClearAllPools()

        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs)

    End Sub


    Private Sub Button12_Click(sender As Object, e As EventArgs)
    End Sub

    ''' <summary>
    ''' Follows SaveAndClose_Click step for step, so a change to one handler generally needs the
    ''' same change in the other. The difference is at the end, where the reserved number is handed
    ''' to ProjectPrint.
    ''' </summary>
    Private Sub saveandprintbtn_Click(sender As Object, e As EventArgs) Handles saveandprintbtn.Click
        ' Same four-field check: on any empty box nothing changes, not even the counter.
        If ProjectNoTxt.Text = "" Or ProjectNameTxt.Text = "" Or CustomerNameTxt.Text = "" Or CustomerAddress.Text = "" Then

            MsgBox("Please Fill Completely")
        Else

            Dim DTLstVCNoNJ As String
            con23.ConnectionString = Form1.DTConText.Text
            If con23.State = ConnectionState.Open Then con23.Close()
            con23.Open()
            cmd23 = con23.CreateCommand
            cmd23.CommandType = CommandType.Text
            cmd23.CommandText = "SELECT LastINVNo FROM VoucherSettingTBL WHERE VoucherName = 'Project' and VoucherBranch = @VoucherBranch"
            cmd23.Parameters.AddWithValue("@VoucherBranch", MdiMainFrm.branchlbl.Text)
            cmd23.ExecuteNonQuery()
            Dim DR23 As SqlDataReader
            DR23 = cmd23.ExecuteReader
            If DR23.Read Then
                DTLstVCNoNJ = DR23(0).ToString
            End If
            con23.Close()


            ' Number reserved as in the other handler: a stored "7" gives 8.
            ProjectNoTxt.Text = Val(DTLstVCNoNJ) + 1

            con16.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
            If con16.State = ConnectionState.Open Then con16.Close()
            con16.Open()
            cmd16 = con16.CreateCommand
            cmd16.CommandType = CommandType.Text
            ' The counter is written back before any project row is inserted, as in
            ' SaveAndClose_Click.
            cmd16.CommandText = "Update VoucherSettingTBL SET LastINVNo = @LastINVNo where VoucherName = 'Project'and VoucherBranch = @VoucherBranch"
            cmd16.Parameters.AddWithValue("@LastINVNo", ProjectNoTxt.Text)
            cmd16.Parameters.AddWithValue("@VoucherBranch", MdiMainFrm.branchlbl.Text)
            cmd16.ExecuteNonQuery()
            con16.Close()


            ' The error jump covers only the ProjectItemHead lookup, from here to the Last label.
            On Error GoTo Last
            Me.DescriptionTxt.Text = ""

            conpro.ConnectionString = MdiMainFrm.DTConText.Text & ";Persist Security Info=True"
            If conpro.State = ConnectionState.Open Then conpro.Close()
            conpro.Open()

            cmdpro = conpro.CreateCommand
            cmdpro.CommandType = CommandType.Text
            cmdpro.CommandText = "SELECT ProjectDescription FROM ProjectItemHead where ProjectDescription = @ProjectDescription"
            cmdpro.Parameters.AddWithValue("@ProjectDescription", ProjectNameTxt.Text)
            cmdpro.ExecuteNonQuery()
            Dim RSproD As SqlDataReader
            RSproD = cmdpro.ExecuteReader()
            If RSproD.Read() Then
                DescriptionTxt.Text = RSproD(0).ToString()

            End If
            conpro.Close()
Last:
            On Error GoTo 0
            If conpro.State = ConnectionState.Open Then conpro.Close()
            ' An empty DescriptionTxt, from no match or a failed lookup, leads to a new
            ' ProjectItemHead row.
            If DescriptionTxt.Text = "" Then

                Dim DaysDateDiffNJ As Long

                Dim DateEndNJ As DateTime
                Dim DateStartNJ As DateTime
                DateEndNJ = DateTime.Parse(EndDtTxt.Value)
                DateStartNJ = DateTime.Parse(StartDtTxt.Value)
                DaysDateDiffNJ = DateDiff(DateInterval.Day, DateStartNJ, DateEndNJ)
                datedefrtxt.Text = DaysDateDiffNJ

                Dim DordaFenDBDataSet3 = New SqlConnection(MdiMainFrm.DTConText.Text & ";Persist Security Info=True")
                Dim cmdItemhead3 = New SqlCommand("insert into ProjectItemHead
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
@PProjectNotes)", DordaFenDBDataSet3)

                cmdItemhead3.Parameters.Add("@PProjectDescription", SqlDbType.VarChar).Value = ProjectNameTxt.Text
                cmdItemhead3.Parameters.Add("@PProjectDays", SqlDbType.VarChar).Value = datedefrtxt.Text
                cmdItemhead3.Parameters.Add("@PProjectSupervisor", SqlDbType.VarChar).Value = SupervoicerTxt.Text
                cmdItemhead3.Parameters.Add("@PProjectAssignedPersons", SqlDbType.VarChar).Value = AssignedPersTxt.Text
                ' Val of the box is passed here, as ProjectHead gets; Val turns text with no
                ' leading number into 0.
                cmdItemhead3.Parameters.Add("@PProjectEstimatedAmt", SqlDbType.Money).Value = Val(EstimatedAmtTxt.Text)
                cmdItemhead3.Parameters.Add("@PProjectNotes", SqlDbType.VarChar).Value = ProjectDescripTxt.Text

                If DordaFenDBDataSet3.State = ConnectionState.Open Then DordaFenDBDataSet3.Close()

                DordaFenDBDataSet3.Open()
                If cmdItemhead3.ExecuteNonQuery() = 1 Then

                Else

                    MsgBox("Error")
                End If
                DordaFenDBDataSet3.Close()
            End If
            ' Same bound-box update as in SaveAndClose_Click; it can run together with the insert
            ' above.
            If Not ProjectDescriptionTextBox.Text = "" Then

                Dim DaysDateDiffNJ As Long

                Dim DateEndNJ As DateTime
                Dim DateStartNJ As DateTime
                DateEndNJ = DateTime.Parse(EndDtTxt.Value)
                DateStartNJ = DateTime.Parse(StartDtTxt.Value)
                DaysDateDiffNJ = DateDiff(DateInterval.Day, DateStartNJ, DateEndNJ)
                ProjectDaysTextBox.Text = DaysDateDiffNJ
                ProjectSupervisorTextBox.Text = SupervoicerTxt.Text
                ProjectAssignedPersonsTextBox.Text = AssignedPersTxt.Text
                ProjectEstimatedAmtTextBox.Text = EstimatedAmtTxt.Text
                ProjectNotesTextBox.Text = ProjectDescripTxt.Text
                Me.Validate()
                Me.ProjectItemHeadBindingSource.EndEdit()
                Me.ProjectItemHeadTableAdapter.Update(Me.DordaFenDBDataSet)

            End If
            ' ProjectHead insert identical to the one in SaveAndClose_Click, with the same 32
            ' named parameters.
            Dim DordaFenDBDataSetProject = New SqlConnection(MdiMainFrm.DTConText.Text & ";Persist Security Info=True")
            Dim cmdProjectitem = New SqlCommand("insert into ProjectHead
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
ProjectRefNo)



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
@MProjectRefNo)", DordaFenDBDataSetProject)

            cmdProjectitem.Parameters.Add("@MProjectDescription", SqlDbType.VarChar).Value = ProjectNameTxt.Text
            cmdProjectitem.Parameters.Add("@MProjectCustomer", SqlDbType.VarChar).Value = CustomerNameTxt.Text
            cmdProjectitem.Parameters.Add("@MProjectCustomerAddress", SqlDbType.VarChar).Value = CustomerAddress.Text
            cmdProjectitem.Parameters.Add("@MProjectCustomerMobile", SqlDbType.VarChar).Value = CustomerContactTxt.Text
            cmdProjectitem.Parameters.Add("@MProjectLocation", SqlDbType.VarChar).Value = ProjectLocationTxt.Text
            cmdProjectitem.Parameters.Add("@MProjectStartDate", SqlDbType.Date).Value = StartDtTxt.Value
            cmdProjectitem.Parameters.Add("@MProjectEndDate", SqlDbType.Date).Value = EndDtTxt.Value
            cmdProjectitem.Parameters.Add("@MProjectActulDate", SqlDbType.Date).Value = EndDtTxt.Value
            cmdProjectitem.Parameters.Add("@MProjectStatus", SqlDbType.VarChar).Value = "Pending"
            cmdProjectitem.Parameters.Add("@MProjectEstimatedAmount", SqlDbType.Money).Value = Val(EstimatedAmtTxt.Text)
            cmdProjectitem.Parameters.Add("@MProjectActualAmount", SqlDbType.Money).Value = 0
            cmdProjectitem.Parameters.Add("@MProjectCost", SqlDbType.Money).Value = 0
            cmdProjectitem.Parameters.Add("@MProjectTaxClass", SqlDbType.VarChar).Value = ""
            cmdProjectitem.Parameters.Add("@MProjectTaxPer", SqlDbType.Money).Value = 0
            cmdProjectitem.Parameters.Add("@MProjectCollectedAmount", SqlDbType.Money).Value = 0
            cmdProjectitem.Parameters.Add("@MProjectBalanceAmount", SqlDbType.Money).Value = 0
            cmdProjectitem.Parameters.Add("@MProjectSupervaisor", SqlDbType.VarChar).Value = SupervoicerTxt.Text
            cmdProjectitem.Parameters.Add("@MProjectReference", SqlDbType.VarChar).Value = ProjectRefTxt.Text
            cmdProjectitem.Parameters.Add("@MProjectDetails", SqlDbType.VarChar).Value = ProjectDescripTxt.Text
            cmdProjectitem.Parameters.Add("@MProjectFinishedInv", SqlDbType.VarChar).Value = "0"
            cmdProjectitem.Parameters.Add("@MProjectInvDate", SqlDbType.Date).Value = EndDtTxt.Value
            cmdProjectitem.Parameters.Add("@MProjectProfit", SqlDbType.Money).Value = 0
            cmdProjectitem.Parameters.Add("@MFinishedPer", SqlDbType.VarChar).Value = "0"
            cmdProjectitem.Parameters.Add("@MProjBranch", SqlDbType.VarChar).Value = MdiMainFrm.branchlbl.Text
            ' Val("8") gives 8 for the Int column, the same number now stored as the branch's
            ' LastINVNo.
            cmdProjectitem.Parameters.Add("@MProjVcNo", SqlDbType.Int).Value = Val(ProjectNoTxt.Text)
            cmdProjectitem.Parameters.Add("@MProjectAssignedPersons", SqlDbType.VarChar).Value = AssignedPersTxt.Text
            cmdProjectitem.Parameters.Add("@MProjectCustom1", SqlDbType.VarChar).Value = Custom1Txt.Text
            cmdProjectitem.Parameters.Add("@MProjectCustom2", SqlDbType.VarChar).Value = Custom2Txt.Text
            cmdProjectitem.Parameters.Add("@MProjectCustom3", SqlDbType.VarChar).Value = Custom3Txt.Text
            cmdProjectitem.Parameters.Add("@MProjectCustom4", SqlDbType.VarChar).Value = Custom4Txt.Text
            cmdProjectitem.Parameters.Add("@MProjectCustom5", SqlDbType.VarChar).Value = Custom5Txt.Text
            cmdProjectitem.Parameters.Add("@MProjectRefNo", SqlDbType.VarChar).Value = JobRefNoTXT.Text
            If DordaFenDBDataSetProject.State = ConnectionState.Open Then DordaFenDBDataSetProject.Close()



            DordaFenDBDataSetProject.Open()
            If cmdProjectitem.ExecuteNonQuery() = 1 Then

            Else

                MsgBox("Error")
            End If
            DordaFenDBDataSetProject.Close()

            ' ProjectNoTxt is set on ProjectPrint before ShowDialog, so the print form has the new
            ' number when it opens. ShowDialog blocks, so the dashboard timer, Close and pool
            ' clearing wait until the print form is closed.
            ProjectPrint.ProjectNoTxt.Text = ProjectNoTxt.Text
            ProjectPrint.ShowDialog()


            ProjectDashboard.Timer1.Enabled = True
            Me.Close()
            SqlConnection.ClearAllPools()

        End If
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' VCTemp on MdiMainFrm is set to "Customers" before PartyHead is shown as an MDI child, so
        ' the value is already in place when that form appears.
        MdiMainFrm.VCTemp.Text = "Customers"
        PartyHead.MdiParent = MdiMainFrm
        PartyHead.Show()
    End Sub

    Private Sub LinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        ' Same pattern for employees. LedgerHead also gets "Supervisor" in projectselLBL, and both
        ' values are set before Show.
        MdiMainFrm.VCTemp.Text = "Employees"
        LedgerHead.MdiParent = MdiMainFrm
        LedgerHead.projectselLBL.Text = "Supervisor"

        LedgerHead.Show()
    End Sub
End Class
