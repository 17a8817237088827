' Edits one project's header record. On load it fills ProjectLabelsTBL, copies any non-empty
' caption text from the Pr text boxes onto the matching field labels, and opens the shared
' connection `con`. Save checks four required boxes, then writes each field to ProjectHead with
' its own UPDATE, matching the row by project number and the branch shown on MdiMainFrm. Every
' UPDATE reopens `con` and builds a new `cmd` before AddUpdateParameters adds its values. Dragging
' MoveLbl moves the window, and two link labels open LedgerHead to choose an employee for the
' supervisor or assigned person field.
Imports System.Data.SqlClient
Imports System.Globalization
Public Class EditProject
    ''' <summary>
    ''' Shared by Load, SaveAndClose_Click and FormClosed. Its connection string is set in Load from
    ''' Form1.DTConText, so Load must run before any save.
    ''' </summary>
    Dim con As New SqlConnection
    ''' <summary>
    ''' Replaced by con.CreateCommand before each UPDATE, so the three parameters added for one
    ''' column never carry over to the next statement.
    ''' </summary>
    Dim cmd As New SqlCommand
    Dim i As Integer
    ''' <summary>
    ''' True only between MouseDown and MouseUp on MoveLbl. MouseMove moves the form only while it
    ''' is set.
    ''' </summary>
    Dim drag As Boolean
    ''' <summary>
    ''' Offset of the cursor from the form's top-left corner at the moment of the press. For
    ''' example, Left 100 and cursor X 130 give mousex 30; when the cursor then reaches X 200, Left
    ''' becomes 170.
    ''' </summary>
    Dim mousex As Integer
    Dim mousey As Integer


    ''' <summary>
    ''' Subtracting the stored offset keeps the same point of the form under the cursor for the
    ''' whole drag.
    ''' </summary>
    Private Sub MoveLbl_MouseMove(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseMove
        If drag Then
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub MoveLbl_MouseDown(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseDown
        drag = True
        ' Cursor.Position is in screen coordinates, which is why the offset is taken against
        ' Me.Left and Me.Top rather than from e.X and e.Y.
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top

    End Sub

    Private Sub MoveLbl_MouseUp(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseUp
        drag = False
        ' Repaints the form once the drag ends.
        Me.Refresh()
    End Sub

    Private Sub EditProject_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The adapter gets the same connection string as `con` before Fill, so labels and project
        ' data come from one database.
        Me.ProjectLabelsTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        ' Loads the label table first, because the caption checks below read the Pr text boxes
        ' right after this call.
        Me.ProjectLabelsTBLTableAdapter.Fill(Me.DordaFenDBDataSet.ProjectLabelsTBL)


        ' With SqlClient, Persist Security Info=True keeps any password in ConnectionString after
        ' the connection opens.
        con.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"

        ' Opening an already open SqlConnection throws InvalidOperationException, so every Open in
        ' this class is preceded by this check.
        If con.State = ConnectionState.Open Then
            con.Close()
        End If
        con.Open()

        ' Each pair follows one rule: an empty Pr box leaves the label's designer text, and any
        ' other text replaces it. For example, "Job No" in PrSerialNumberTextBox makes
        ' serialnumberlbl read "Job No".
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


    End Sub

    Private Sub EditProject_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' Runs on every activation, so RectangleShape2 always spans from 0,0 to the form's current
        ' width and height.
        Me.RectangleShape2.Width = Me.Width
        Me.RectangleShape2.Height = Me.Height
        Me.RectangleShape2.Left = 0
        Me.RectangleShape2.Top = 0

    End Sub

    Private Sub EditProject_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        ' Closing a SqlConnection that is already closed does not throw, so this is fine after a
        ' save has closed `con`.
        con.Close()
    End Sub

    ''' <summary>
    ''' Adds the parameters to whatever `cmd` currently holds, so it must follow the `cmd =
    ''' con.CreateCommand` line. AddWithValue infers the types from the Strings passed, so every
    ''' value, including dates and the amount, is sent as text. The key is ProjectNoTxt together
    ''' with MdiMainFrm.branchlbl, and each UPDATE changes only rows matching both.
    ''' </summary>
    Private Sub AddUpdateParameters(value As String)
        cmd.Parameters.AddWithValue("@Value", value)
        cmd.Parameters.AddWithValue("@ProjVcNo", ProjectNoTxt.Text)
        cmd.Parameters.AddWithValue("@ProjBranch", MdiMainFrm.branchlbl.Text)
    End Sub

    Private Sub SaveAndClose_Click(sender As Object, e As EventArgs) Handles SaveAndClose.Click
        ' If any of the four boxes is empty, only the message is shown and nothing is written.
        ' Text that is only spaces passes this check.
        If ProjectNoTxt.Text = "" Or ProjectNameTxt.Text = "" Or CustomerNameTxt.Text = "" Or CustomerAddress.Text = "" Then
            MsgBox("Please Fill Completely")
        Else
            ' The wait cursor stays until the last line of this branch, after every UPDATE and the
            ' Close call.
            Cursor = Cursors.WaitCursor
            If con.State = ConnectionState.Open Then
                con.Close()
            End If
            con.Open()
            ' Each UPDATE commits on its own. If one of them throws, the columns updated before it
            ' keep their new values, and the rest of the method, including Me.Close, does not run.
            cmd = con.CreateCommand
            cmd.CommandType = CommandType.Text
            ' The text of ProjectNameTxt is stored in ProjectDescription, while ProjectDescripTxt
            ' goes to ProjectDetails further down.
            cmd.CommandText = "Update ProjectHead SET ProjectDescription = @Value where ProjVcNo = @ProjVcNo and ProjBranch = @ProjBranch"
            AddUpdateParameters(ProjectNameTxt.Text)


            cmd.ExecuteNonQuery()
            con.Close()

            If con.State = ConnectionState.Open Then
                con.Close()
            End If
            con.Open()
            cmd = con.CreateCommand
            cmd.CommandType = CommandType.Text
            cmd.CommandText = "Update ProjectHead SET ProjectCustomer = @Value where ProjVcNo = @ProjVcNo and ProjBranch = @ProjBranch"
            AddUpdateParameters(CustomerNameTxt.Text)


            cmd.ExecuteNonQuery()
            con.Close()

            If con.State = ConnectionState.Open Then
                con.Close()
            End If
            con.Open()
            cmd = con.CreateCommand
            cmd.CommandType = CommandType.Text
            cmd.CommandText = "Update ProjectHead SET ProjectCustomerMobile = @Value where ProjVcNo = @ProjVcNo and ProjBranch = @ProjBranch"
            AddUpdateParameters(CustomerContactTxt.Text)


            cmd.ExecuteNonQuery()
            con.Close()

            If con.State = ConnectionState.Open Then
                con.Close()
            End If
            con.Open()
            cmd = con.CreateCommand
            cmd.CommandType = CommandType.Text
            cmd.CommandText = "Update ProjectHead SET ProjectCustomerAddress = @Value where ProjVcNo = @ProjVcNo and ProjBranch = @ProjBranch"
            AddUpdateParameters(CustomerAddress.Text)


            cmd.ExecuteNonQuery()
            con.Close()

            If con.State = ConnectionState.Open Then
                con.Close()
            End If
            con.Open()
            cmd = con.CreateCommand
            cmd.CommandType = CommandType.Text
            cmd.CommandText = "Update ProjectHead SET ProjectLocation = @Value where ProjVcNo = @ProjVcNo and ProjBranch = @ProjBranch"
            AddUpdateParameters(ProjectLocationTxt.Text)


            cmd.ExecuteNonQuery()
            con.Close()

            If con.State = ConnectionState.Open Then
                con.Close()
            End If
            con.Open()
            cmd = con.CreateCommand
            cmd.CommandType = CommandType.Text
            cmd.CommandText = "Update ProjectHead SET ProjectStartDate = @Value where ProjVcNo = @ProjVcNo and ProjBranch = @ProjBranch"
            ' The value is stored as text, month first, always with "/" as the date separator.
            AddUpdateParameters(StartDtTxt.Value.ToString("MM/dd/yyyy", CultureInfo.InvariantCulture))


            cmd.ExecuteNonQuery()
            con.Close()

            If con.State = ConnectionState.Open Then
                con.Close()
            End If
            con.Open()
            cmd = con.CreateCommand
            cmd.CommandType = CommandType.Text
            cmd.CommandText = "Update ProjectHead SET ProjectEndDate = @Value where ProjVcNo = @ProjVcNo and ProjBranch = @ProjBranch"
            ' Uses the same fixed format as the start date, so both date columns hold text in one
            ' layout whatever the machine's culture.
            AddUpdateParameters(EndDtTxt.Value.ToString("MM/dd/yyyy", CultureInfo.InvariantCulture))


            cmd.ExecuteNonQuery()
            con.Close()

            If con.State = ConnectionState.Open Then
                con.Close()
            End If
            con.Open()
            cmd = con.CreateCommand
            cmd.CommandType = CommandType.Text
            cmd.CommandText = "Update ProjectHead SET ProjectReference = @Value where ProjVcNo = @ProjVcNo and ProjBranch = @ProjBranch"
            AddUpdateParameters(ProjectRefTxt.Text)


            cmd.ExecuteNonQuery()
            con.Close()

            If con.State = ConnectionState.Open Then
                con.Close()
            End If
            con.Open()
            cmd = con.CreateCommand
            cmd.CommandType = CommandType.Text
            cmd.CommandText = "Update ProjectHead SET ProjectSupervaisor = @Value where ProjVcNo = @ProjVcNo and ProjBranch = @ProjBranch"
            AddUpdateParameters(SupervoicerTxt.Text)


            cmd.ExecuteNonQuery()
            con.Close()

            If con.State = ConnectionState.Open Then
                con.Close()
            End If
            con.Open()
            cmd = con.CreateCommand
            cmd.CommandType = CommandType.Text
            cmd.CommandText = "Update ProjectHead SET ProjectEstimatedAmount = @Value where ProjVcNo = @ProjVcNo and ProjBranch = @ProjBranch"
            ' The amount is read with the current culture, so "1,500" gives 1500. Text that does not
            ' parse falls back to Val, which reads only the leading number, so "12.5kg" gives 12.5
            ' and "abc" gives 0. The number is then written using the invariant culture.
            Dim estAmt As Double
            If Not Double.TryParse(EstimatedAmtTxt.Text, NumberStyles.Number, CultureInfo.CurrentCulture, estAmt) Then
                estAmt = Val(EstimatedAmtTxt.Text)
            End If
            AddUpdateParameters(estAmt.ToString(CultureInfo.InvariantCulture))


            cmd.ExecuteNonQuery()
            con.Close()

            If con.State = ConnectionState.Open Then
                con.Close()
            End If
            con.Open()
            cmd = con.CreateCommand
            cmd.CommandType = CommandType.Text
            ' This column takes ProjectDescripTxt, not ProjectNameTxt, which already went to
            ' ProjectDescription.
            cmd.CommandText = "Update ProjectHead SET ProjectDetails = @Value where ProjVcNo = @ProjVcNo and ProjBranch = @ProjBranch"
            AddUpdateParameters(ProjectDescripTxt.Text)


            cmd.ExecuteNonQuery()
            con.Close()

            If con.State = ConnectionState.Open Then
                con.Close()
            End If
            con.Open()
            cmd = con.CreateCommand
            cmd.CommandType = CommandType.Text
            cmd.CommandText = "Update ProjectHead SET ProjectAssignedPersons = @Value where ProjVcNo = @ProjVcNo and ProjBranch = @ProjBranch"
            AddUpdateParameters(AssignedPersTxt.Text)


            cmd.ExecuteNonQuery()
            con.Close()

            If con.State = ConnectionState.Open Then
                con.Close()
            End If
            con.Open()
            cmd = con.CreateCommand
            cmd.CommandType = CommandType.Text
            cmd.CommandText = "Update ProjectHead SET ProjectStatus = @Value where ProjVcNo = @ProjVcNo and ProjBranch = @ProjBranch"
            ' Stores whatever text the combo box shows, whether it was picked from the list or
            ' typed in.
            AddUpdateParameters(ProjectStatusComboBox.Text)


            cmd.ExecuteNonQuery()
            con.Close()

            If con.State = ConnectionState.Open Then
                con.Close()
            End If
            con.Open()
            cmd = con.CreateCommand
            cmd.CommandType = CommandType.Text
            cmd.CommandText = "Update ProjectHead SET ProjectCustom1 = @Value where ProjVcNo = @ProjVcNo and ProjBranch = @ProjBranch"
            AddUpdateParameters(Custom1Txt.Text)


            cmd.ExecuteNonQuery()
            con.Close()

            If con.State = ConnectionState.Open Then
                con.Close()
            End If
            con.Open()
            cmd = con.CreateCommand
            cmd.CommandType = CommandType.Text
            cmd.CommandText = "Update ProjectHead SET ProjectCustom2 = @Value where ProjVcNo = @ProjVcNo and ProjBranch = @ProjBranch"
            AddUpdateParameters(Custom2Txt.Text)


            cmd.ExecuteNonQuery()
            con.Close()

            If con.State = ConnectionState.Open Then
                con.Close()
            End If
            con.Open()
            cmd = con.CreateCommand
            cmd.CommandType = CommandType.Text
            cmd.CommandText = "Update ProjectHead SET ProjectCustom3 = @Value where ProjVcNo = @ProjVcNo and ProjBranch = @ProjBranch"
            AddUpdateParameters(Custom3Txt.Text)


            cmd.ExecuteNonQuery()
            con.Close()

            If con.State = ConnectionState.Open Then
                con.Close()
            End If
            con.Open()
            cmd = con.CreateCommand
            cmd.CommandType = CommandType.Text
            cmd.CommandText = "Update ProjectHead SET ProjectCustom4 = @Value where ProjVcNo = @ProjVcNo and ProjBranch = @ProjBranch"
            AddUpdateParameters(Custom4Txt.Text)


            cmd.ExecuteNonQuery()
            con.Close()

            If con.State = ConnectionState.Open Then
                con.Close()
            End If
            con.Open()
            cmd = con.CreateCommand
            cmd.CommandType = CommandType.Text
            cmd.CommandText = "Update ProjectHead SET ProjectCustom5 = @Value where ProjVcNo = @ProjVcNo and ProjBranch = @ProjBranch"
            AddUpdateParameters(Custom5Txt.Text)


            cmd.ExecuteNonQuery()
            con.Close()


            If con.State = ConnectionState.Open Then
                con.Close()
            End If
            con.Open()
            cmd = con.CreateCommand
            cmd.CommandType = CommandType.Text
            ' JobRefNoTXT has usually been cleaned by its LostFocus handler already, because
            ' clicking Save takes focus away from the box.
            cmd.CommandText = "Update ProjectHead SET ProjectRefNo = @Value where ProjVcNo = @ProjVcNo and ProjBranch = @ProjBranch"
            AddUpdateParameters(JobRefNoTXT.Text)


            cmd.ExecuteNonQuery()
            con.Close()

            ' Close does not end this method, so the timer is still enabled and the cursor reset
            ' after the form has closed.
            Me.Close()
            ProjectDashboard.Timer2.Enabled = True
            Cursor = Cursors.Default
        End If
    End Sub

    ''' <summary>
    ''' Closes without writing anything. FormClosed still closes `con`.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()

    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub Button12_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub LinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        ' Both values are set before Show, so they are already in place when LedgerHead is shown.
        ' Setting MdiParent makes it a child window of MdiMainFrm.
        MdiMainFrm.VCTemp.Text = "Employees"
        LedgerHead.MdiParent = MdiMainFrm
        LedgerHead.projectselLBL.Text = "Supervisor"
        LedgerHead.Show()
    End Sub

    Private Sub AssignedPersTxt_TextChanged(sender As Object, e As EventArgs) Handles AssignedPersTxt.TextChanged

    End Sub

    ''' <summary>
    ''' Differs from the supervisor link only in the "Assigned" text written to projectselLBL.
    ''' </summary>
    Private Sub LinkLabel3_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        MdiMainFrm.VCTemp.Text = "Employees"
        LedgerHead.MdiParent = MdiMainFrm
        LedgerHead.projectselLBL.Text = "Assigned"
        LedgerHead.Show()
    End Sub

    Private Sub ProjectLabelsTBLBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles ProjectLabelsTBLBindingNavigatorSaveItem.Click
        ' The order matters. Validate commits the pending control edit, EndEdit pushes it into the
        ' DataTable, and only then can UpdateAll write the label rows back.
        Me.Validate()
        Me.ProjectLabelsTBLBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub

    Private Sub JobRefNoTXT_TextChanged(sender As Object, e As EventArgs) Handles JobRefNoTXT.TextChanged

    End Sub

    ''' <summary>
    ''' Removes punctuation and spaces from the job reference when focus leaves the box. Letters,
    ''' digits and characters not in TXTS stay.
    ''' </summary>
    Private Sub JobRefNoTXT_LostFocus(sender As Object, e As EventArgs) Handles JobRefNoTXT.LostFocus
        Dim T As Integer, TXT As String
        Dim TXTS As String

        TXT = JobRefNoTXT.Text
        TXTS = "!@#$%^&*()_+=~`*-[{]}|\;:'<,>.?/"
        ' Mid and InStr are 1-based, so the loop runs from 1 to Len(TXT). The Mid statement
        ' replaces one character in place, so the length of TXT never changes inside the loop.
        For T = 1 To Len(TXT)
            ' Every character found in TXTS becomes a space. For example, "AB-12/3 x" becomes "AB
            ' 12 3 x".
            If InStr(TXTS, Mid(TXT, T, 1)) <> 0 Then
                Mid(TXT, T, 1) = " "
            End If
        Next
        JobRefNoTXT.Text = TXT

        ' Removes the spaces made above and any the user typed, so "AB 12 3 x" becomes "AB123x".
        ' An empty box stays empty.
        JobRefNoTXT.Text = JobRefNoTXT.Text.Replace(" ", "")

    End Sub
End Class
