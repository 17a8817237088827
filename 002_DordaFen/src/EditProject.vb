' Provides a draggable form for editing one project row in ProjectHead and logging the edit. On
' load, it points the table adapters at the connection string from Form1, fills the WIP category
' and project label tables, and opens the shared connection. It then copies each non-empty Pr…
' text box onto its matching caption label and prepares the status list. Saving checks four
' required fields, runs a parameterized UPDATE keyed by project number and the main frame's
' branch, and then writes an "Edited" row to WIPNotes through SaveNotes. After that it closes the
' form and refreshes or closes whichever dashboard is open, while the link labels open LedgerHead
' or PartySelection.
Imports System.Data.SqlClient

Namespace Global.DordaFen
Public Class EditProject
    Dim con As New SqlConnection
    Dim cmd As New SqlCommand
    Dim i As Integer
    ''' <summary>
    ''' While MouseDown has set drag, the form is placed so the cursor keeps the same offset from
    ''' its top-left corner. For example, pressing at screen (500,300) with the form at (400,250)
    ''' stores an offset of (100,50), and moving the cursor to (600,320) puts the form at Left 500,
    ''' Top 270.
    ''' </summary>
    Private Sub MoveLbl_MouseMove(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseMove
        If drag = True Then
            Me.Top = Cursor.Position.Y - mousey
            Me.Left = Cursor.Position.X - mousex
        End If

    End Sub
    'Movable handlers
    Dim drag As Boolean
    ''' <summary>
    ''' Cursor offset from the form's left and top edges, captured at mouse press and used by every
    ''' move until release.
    ''' </summary>
    Dim mousex As Integer
    Dim mousey As Integer
    Private Sub MoveLbl_MouseDown(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseDown
        drag = True
        ' The offset uses screen coordinates from Cursor.Position rather than e.X and e.Y, so it
        ' stays valid while the form moves under the cursor.
        mousex = Cursor.Position.X - Me.Left
        mousey = Cursor.Position.Y - Me.Top
    End Sub
    Private Sub MoveLbl_MouseUp(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseUp
        drag = False
        Me.Refresh()
    End Sub
    Private Sub EditProject_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Each adapter's connection string must be set before its Fill, or the fill would run
        ' against whatever connection the adapter was built with.
        Me.WIPCategoryHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.WIPCategoryHeadTableAdapter.Fill(Me.DordaFenDBDataSet.WIPCategoryHead)
        Me.ProjectLabelsTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.ProjectLabelsTBLTableAdapter.Fill(Me.DordaFenDBDataSet.ProjectLabelsTBL)
        ' This connection stays open after load. Save closes and reopens it before running the
        ' update, and closing the form closes it.
        con.ConnectionString = Form1.DTConText.Text + ";Persist Security Info=True"
        ' SqlConnection.Open throws if the connection is already open, so an open connection is
        ' closed first.
        If con.State = ConnectionState.Open Then con.Close()
        con.Open()

        ' Each caption is replaced only when its text box holds text, so an empty entry keeps the
        ' caption already on the form.
        If PrSerialNumberTextBox.Text <> "" Then
            serialnumberlbl.Text = PrSerialNumberTextBox.Text
        End If
        If PrDescriptionTextBox.Text <> "" Then
            descriptionlbl.Text = PrDescriptionTextBox.Text
        End If
        If PrCustomerNameTextBox.Text <> "" Then
            customernamelbl.Text = PrCustomerNameTextBox.Text
        End If
        If PrCustomerContactTextBox.Text <> "" Then
            customercontactlbl.Text = PrCustomerContactTextBox.Text
        End If
        If PrCustomerAddressTextBox.Text <> "" Then
            cusaddresslbl.Text = PrCustomerAddressTextBox.Text
        End If
        If PrJobLocationTextBox.Text <> "" Then
            joblocationlbl.Text = PrJobLocationTextBox.Text
        End If
        If PrStartDateTextBox.Text <> "" Then
            startdatelbl.Text = PrStartDateTextBox.Text
        End If
        If PrEndDateTextBox.Text <> "" Then
            enddatelbl.Text = PrEndDateTextBox.Text
        End If
        If PrReferanceTextBox.Text <> "" Then
            referancelbl.Text = PrReferanceTextBox.Text
        End If
        If PrSupervisorTextBox.Text <> "" Then
            supervisorlbl.Text = PrSupervisorTextBox.Text
        End If
        If PrAssignedPersonTextBox.Text <> "" Then
            assignedpersonlbl.Text = PrAssignedPersonTextBox.Text
        End If
        If PrEstAmtTextBox.Text <> "" Then
            estemtlbl.Text = PrEstAmtTextBox.Text
        End If
        If PrNotesTextBox.Text <> "" Then
            noteslbl.Text = PrNotesTextBox.Text
        End If
        If PrCustom1TextBox.Text <> "" Then
            Custom1LBL.Text = PrCustom1TextBox.Text
        End If
        If PrCustom2TextBox.Text <> "" Then
            Custom2LBL.Text = PrCustom2TextBox.Text
        End If
        If PrCustom3TextBox.Text <> "" Then
            Custom3LBL.Text = PrCustom3TextBox.Text
        End If
        If PrCustom4TextBox.Text <> "" Then
            Custom4LBL.Text = PrCustom4TextBox.Text
        End If
        If PrCustom5TextBox.Text <> "" Then
            Custom5LBL.Text = PrCustom5TextBox.Text
        End If
        ' The stage list is loaded only when the WIP dashboard is visible, and the status is read
        ' from cell index 8 of that dashboard's current row.
        If WIP_Dashboard.Visible = True Then
            Me.WIPStagesTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            Me.WIPStagesTableAdapter.Fill(Me.DordaFenDBDataSet.WIPStages)
            ' Single quotes are doubled for the filter expression, so a category typed as O'Neil
            ' becomes 'O''Neil'.
            Me.WIPStagesBindingSource.Filter = "WIPCategory = '" & ComboBox1.Text.Replace("'", "''") & "'"
            ComboBox1.Text = WIP_Dashboard.ComboBox1.Text
            ProjectStatusComboBox.Text = WIP_Dashboard.ProjectHeadDataGridView.CurrentRow.Cells(8).Value
        Else
            ' Without the dashboard, the combo is unbound and refilled with six fixed status
            ' values.
            ProjectStatusComboBox.DataSource = Nothing
            With ProjectStatusComboBox.Items
                .Clear()
                .Add("In Progress")
                .Add("Pending")
                .Add("Completed")
                .Add("Delivered")
                .Add("On Hold")
                .Add("Returned")
            End With
        End If

    End Sub
    Private Sub EditProject_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        con.Close()
    End Sub

    Private Sub EditProject_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' Resizes RectangleShape2 to the form's size at its top-left corner each time the form is
        ' activated.
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub

    Private Sub SaveAndClose_Click(sender As Object, e As EventArgs) Handles SaveAndClose.Click
        ' Or evaluates all four tests, and an empty value in any of them stops the save before the
        ' database is touched.
        If ProjectNoTxt.Text = "" Or ProjectNameTxt.Text = "" Or CustomerNameTxt.Text = "" Or CustomerAddress.Text = "" Then
            MsgBox("Please Fill Completely")
            Exit Sub
        End If
        Me.Cursor = Cursors.WaitCursor
        If con.State = ConnectionState.Open Then con.Close()
        con.Open()

        ' CreateCommand on a SqlConnection yields a SqlCommand, which is why SqlParameter objects
        ' can be added through the IDbCommand interface. Using disposes the command after the
        ' update runs.
        Using updateCmd As IDbCommand = con.CreateCommand()
            updateCmd.CommandType = CommandType.Text
            updateCmd.CommandText = "
        UPDATE ProjectHead SET
            ProjectDescription = @ProjectDescription,
            ProjectCustomer = @ProjectCustomer,
            ProjectCustomerMobile = @ProjectCustomerMobile,
            ProjectCustomerAddress = @ProjectCustomerAddress,
            ProjectLocation = @ProjectLocation,
            ProjectStartDate = @ProjectStartDate,
            ProjectEndDate = @ProjectEndDate,
            ProjectReference = @ProjectReference,
            ProjectSupervaisor = @ProjectSupervaisor,
            ProjectEstimatedAmount = @ProjectEstimatedAmount,
            ProjectDetails = @ProjectDetails,
            ProjectAssignedPersons = @ProjectAssignedPersons,
            ProjectStatus = @ProjectStatus,
            ProjectCustom1 = @ProjectCustom1,
            ProjectCustom2 = @ProjectCustom2,
            ProjectCustom3 = @ProjectCustom3,
            ProjectCustom4 = @ProjectCustom4,
            ProjectCustom5 = @ProjectCustom5,
            ProjectRefNo = @ProjectRefNo,
            ProjectWIPCategory = @ProjectWIPCategory
        WHERE ProjVcNo = @ProjVcNo AND ProjBranch = @ProjBranch
    "

            ' Each parameter's SQL type is inferred from its value, so text boxes are sent as
            ' strings and the two date fields as their Value objects rather than their text.
            updateCmd.Parameters.Add(New SqlParameter("@ProjectDescription", ProjectNameTxt.Text))
            updateCmd.Parameters.Add(New SqlParameter("@ProjectCustomer", CustomerNameTxt.Text))
            updateCmd.Parameters.Add(New SqlParameter("@ProjectCustomerMobile", CustomerContactTxt.Text))
            updateCmd.Parameters.Add(New SqlParameter("@ProjectCustomerAddress", CustomerAddress.Text))
            updateCmd.Parameters.Add(New SqlParameter("@ProjectLocation", ProjectLocationTxt.Text))
            updateCmd.Parameters.Add(New SqlParameter("@ProjectStartDate", StartDtTxt.Value))
            updateCmd.Parameters.Add(New SqlParameter("@ProjectEndDate", EndDtTxt.Value))
            updateCmd.Parameters.Add(New SqlParameter("@ProjectReference", ProjectRefTxt.Text))
            updateCmd.Parameters.Add(New SqlParameter("@ProjectSupervaisor", SupervoicerTxt.Text))
            ' The amount is read with the current culture, so "1,200" is stored as 1200. Text that
            ' does not parse falls back to Val, which reads only the leading number, so "12abc" is
            ' stored as 12 and "abc" as 0.
            Dim estAmt As Double
            If Not Double.TryParse(EstimatedAmtTxt.Text, System.Globalization.NumberStyles.Number, System.Globalization.CultureInfo.CurrentCulture, estAmt) Then
                estAmt = Val(EstimatedAmtTxt.Text)
            End If
            ' A Double value is inferred as a SQL float parameter.
            updateCmd.Parameters.Add(New SqlParameter("@ProjectEstimatedAmount", estAmt))
            updateCmd.Parameters.Add(New SqlParameter("@ProjectDetails", ProjectDescripTxt.Text))
            updateCmd.Parameters.Add(New SqlParameter("@ProjectAssignedPersons", AssignedPersTxt.Text))
            updateCmd.Parameters.Add(New SqlParameter("@ProjectStatus", ProjectStatusComboBox.Text))
            updateCmd.Parameters.Add(New SqlParameter("@ProjectCustom1", Custom1Txt.Text))
            updateCmd.Parameters.Add(New SqlParameter("@ProjectCustom2", Custom2Txt.Text))
            updateCmd.Parameters.Add(New SqlParameter("@ProjectCustom3", Custom3Txt.Text))
            updateCmd.Parameters.Add(New SqlParameter("@ProjectCustom4", Custom4Txt.Text))
            updateCmd.Parameters.Add(New SqlParameter("@ProjectCustom5", Custom5Txt.Text))
            updateCmd.Parameters.Add(New SqlParameter("@ProjectRefNo", JobRefNoTXT.Text))
            updateCmd.Parameters.Add(New SqlParameter("@ProjectWIPCategory", ComboBox1.Text))
            ' Project number and branch form the row key. If no row matches, ExecuteNonQuery
            ' changes nothing and no message appears.
            updateCmd.Parameters.Add(New SqlParameter("@ProjVcNo", ProjectNoTxt.Text))
            updateCmd.Parameters.Add(New SqlParameter("@ProjBranch", MdiMainFrm.branchlbl.Text))

            updateCmd.ExecuteNonQuery()
        End Using

        ' The shared connection is closed before SaveNotes, which opens and disposes its own
        ' connection.
        con.Close()
        SaveNotes()
        ' A customer name change only prompts the user, and no other records are updated here.
        If TempCustomerName.Text <> CustomerNameTxt.Text Then
            MsgBox("Please manually update the Party Name for all transactions associated with the specified WIP before proceeding.")
        End If

        ' Close raises FormClosed, which calls con.Close again, and calling Close on a closed
        ' SqlConnection does nothing. The dashboard steps and the cursor reset still run after
        ' Close returns.
        Me.Close()
        If ProjectDashboard.Visible = True Then
            ProjectDashboard.Timer2.Enabled = True
        End If
        If WIP_Dashboard.Visible = True Then
            WIP_Dashboard.Close()
        End If
        Me.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' Uses a local connection that hides the field con and is disposed by Using. Any failure is
    ''' shown in a message box and then swallowed, so the project update already written stays in
    ''' place. The function returns Nothing, and its caller ignores the result.
    ''' </summary>
    Private Function SaveNotes() As String
        Try
            Using con As New SqlConnection(Form1.DTConText.Text + ";Persist Security Info=True")
                con.Open()

                Dim query As String = "INSERT INTO WIPNotes (WIPNoteNo, WIPNoteBranch, WIPNoteDatetime, WIPNoteUser, WIPNoteAction, WIPNoteDetails) VALUES (@WIPNoteNo, @WIPNoteBranch, @WIPNoteDatetime, @WIPNoteUser, @WIPNoteAction, @WIPNoteDetails)"

                Using cmd As New SqlCommand(query, con)

                    cmd.Parameters.Add("@WIPNoteNo", SqlDbType.VarChar, 100).Value = ProjectNoTxt.Text ' WIP number
                    cmd.Parameters.Add("@WIPNoteBranch", SqlDbType.VarChar, 100).Value = MdiMainFrm.branchlbl.Text ' Corresponding branch
                    ' Stored as text in day/month/year order with a 12-hour clock and AM/PM
                    ' marker, so 14:07:09 is written as 02:07:09 PM. The "/" and ":" characters
                    ' are replaced by the current culture's separators.
                    cmd.Parameters.Add("@WIPNoteDatetime", SqlDbType.VarChar, 100).Value = Date.Now.ToString("dd/MM/yyyy hh:mm:ss tt") ' Current date and time with AM/PM
                    cmd.Parameters.Add("@WIPNoteUser", SqlDbType.VarChar, 50).Value = MdiMainFrm.UserLBL.Text ' Current user
                    cmd.Parameters.Add("@WIPNoteAction", SqlDbType.VarChar, 50).Value = "Edited" ' Action taken
                    cmd.Parameters.Add("@WIPNoteDetails", SqlDbType.VarChar).Value = "WIP Edited" ' Detailed description of the action
                    cmd.ExecuteNonQuery()
                End Using

            End Using
        Catch ex As Exception
            MessageBox.Show(ex.Message)

        End Try
    End Function

    ''' <summary>
    ''' Closes without saving, and the FormClosed handler releases the shared connection.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Button12_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub LinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        ' LedgerHead opens as an MDI child of MdiMainFrm with VCTemp set to "Employees" and
        ' projectselLBL set to "Supervisor". LinkLabel3 does the same with "Assigned".
        MdiMainFrm.VCTemp.Text = "Employees"

        LedgerHead.MdiParent = MdiMainFrm
        LedgerHead.projectselLBL.Text = "Supervisor"
        LedgerHead.Show()
    End Sub

    Private Sub AssignedPersTxt_TextChanged(sender As Object, e As EventArgs) Handles AssignedPersTxt.TextChanged

    End Sub

    Private Sub LinkLabel3_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        MdiMainFrm.VCTemp.Text = "Employees"

        LedgerHead.MdiParent = MdiMainFrm
        LedgerHead.projectselLBL.Text = "Assigned"
        LedgerHead.Show()
    End Sub

    ''' <summary>
    ''' Validate commits the focused control's pending edit, and EndEdit pushes the current label
    ''' row into the dataset. UpdateAll then writes every changed table in DordaFenDBDataSet.
    ''' </summary>
    Private Sub ProjectLabelsTBLBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles ProjectLabelsTBLBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.ProjectLabelsTBLBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub

    Private Sub JobRefNoTXT_TextChanged(sender As Object, e As EventArgs) Handles JobRefNoTXT.TextChanged

    End Sub

    ''' <summary>
    ''' Each character found in exceptChars is turned into a space, and then all spaces are removed,
    ''' including any the user typed. For example, "AB-12/ 3" becomes "AB 12  3" and then "AB123".
    ''' </summary>
    Private Sub JobRefNoTXT_LostFocus(sender As Object, e As EventArgs) Handles JobRefNoTXT.LostFocus
        Dim exceptChars, refText As String
        Dim pos As Integer

        refText = JobRefNoTXT.Text
        exceptChars = "!@#$%^&*()_+=~`*-[{]}|\;:'<,>.?/"
        For pos = 1 To Len(refText)
            ' InStr returns the character's position, or 0 when absent, and any nonzero result
            ' counts as True.
            If InStr(exceptChars, Mid(refText, pos, 1)) Then
                ' The Mid statement overwrites the character in place without changing the length,
                ' so the loop's positions stay valid.
                Mid(refText, pos, 1) = " "
            End If
        Next
        JobRefNoTXT.Text = refText
        JobRefNoTXT.Text = JobRefNoTXT.Text.Replace(" ", "")
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' Refilters the stages each time the category changes, doubling quotes as the load step
        ' does.
        Me.WIPStagesBindingSource.Filter = "WIPCategory = '" & ComboBox1.Text.Replace("'", "''") & "'"
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' The caption is set to "Customer" before PartySelection is shown, and TopMost keeps that
        ' form above this one.
        PartySelection.MoveLbl.Text = "Customer"
        PartySelection.Show()
        PartySelection.TopMost = True
    End Sub
End Class
End Namespace
