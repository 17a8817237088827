' Handles input on the new-project form. Typing in the name box filters a list of existing project
' items, and keyboard navigation copies the chosen row's values into the entry fields. The end
' date and amount are normalised when their fields lose focus, and the job reference is checked
' against ProjectHead. The end date is the start date plus the day count parsed from
' ProjectDaysTextBox; it is set both on Enter selection and when the start date loses focus.
' Amounts are formatted in both places with the specifier held in MdiMainFrm.ComDesimalPlsTextBox,
' and commas are then stripped.
Imports System.Data.SqlClient

Partial Public Class NewProject
    Inherits System.Windows.Forms.Form

    Private Sub LinkLabel3_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked


        ' Sets MdiMainFrm's VCTemp text and LedgerHead's projectselLBL before Show, so both are in
        ' place when LedgerHead opens as an MDI child.
        MdiMainFrm.VCTemp.Text = "Employees"
        LedgerHead.MdiParent = MdiMainFrm
        LedgerHead.projectselLBL.Text = "Assigned"
        LedgerHead.Show()

    End Sub

    Private Sub ProjectNameTxt_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ProjectNameTxt.TextChanged

        If ProjectNameTxt.Text <> "" Then
            ' Filters by substring on ProjectDescription. Single quotes are doubled so the filter
            ' expression stays valid; typing a'b yields Like '%a''b%'. Clearing the box leaves the
            ' previous filter in place.
            ProjectItemHeadBindingSource.Filter = "ProjectDescription Like '%" & ProjectNameTxt.Text.Replace("'", "''") & "%'"
        End If

        ' The grid is shown only while the filter leaves at least one row. The check below then
        ' hides it whenever the box is empty, whatever the row count.
        If ProjectItemHeadDataGridView.RowCount <> "0" Then
            ProjectItemHeadDataGridView.Visible = True
        Else
            ProjectItemHeadDataGridView.Visible = False
        End If

        If ProjectNameTxt.Text = "" Then
            ProjectItemHeadDataGridView.Visible = False
        End If

    End Sub

    Private Sub NewProject_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Down And ProjectItemHeadDataGridView.Visible = True Then
            ProjectItemHeadDataGridView.Focus()
        End If

        If e.KeyCode = Keys.Enter And ProjectItemHeadDataGridView.Visible = True Then
            ' Takes the first cell of the selected row as the name. Setting this text fires
            ' ProjectNameTxt_TextChanged, which refilters and may show the grid again, so the grid
            ' is hidden only at the end of this branch.
            ProjectNameTxt.Text = ProjectItemHeadDataGridView.CurrentRow.Cells(0).Value

            Dim dts As Integer
            ' Val reads the leading number and the Integer assignment rounds it, so a day count of
            ' 10 puts the end date ten days past the start. Non-numeric text gives 0, which makes
            ' the end date equal the start.
            dts = Val(ProjectDaysTextBox.Text)
            EndDtTxt.Value = StartDtTxt.Value.AddDays(dts)

            SupervoicerTxt.Text = ProjectSupervisorTextBox.Text
            AssignedPersTxt.Text = ProjectAssignedPersonsTextBox.Text
            EstimatedAmtTxt.Text = ProjectEstimatedAmtTextBox.Text
            ProjectDescripTxt.Text = ProjectNotesTextBox.Text

            Dim cc As String
            ' Builds a composite format from ComDesimalPlsTextBox. With a setting of N2, 1234.5
            ' becomes 1,234.50, and the comma removal below leaves 1234.50.
            cc = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"

            If EstimatedAmtTxt.Text = "" Then
                ' An empty amount becomes 0 so CDbl has a number to convert.
                EstimatedAmtTxt.Text = 0
            End If

            EstimatedAmtTxt.Text = String.Format(cc, CDbl(EstimatedAmtTxt.Text))
            EstimatedAmtTxt.Text = EstimatedAmtTxt.Text.Replace(",", String.Empty)

            ProjectItemHeadDataGridView.Visible = False

        End If

        ' This test also runs after the selection branch, which has just hidden the grid, so the
        ' same Enter then tabs on. Enter acts as Tab everywhere except the description box, and
        ' Handled stops it from also arriving as a plain Enter.
        If e.KeyCode = Keys.Enter And ProjectItemHeadDataGridView.Visible = False And ProjectDescripTxt.Focused = False Then
            SendKeys.Send("{TAB}")
            e.Handled = True
        End If

    End Sub

    Private Sub StartDtTxt_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles StartDtTxt.ValueChanged

    End Sub

    Private Sub StartDtTxt_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles StartDtTxt.LostFocus
        Dim dts As Integer
        dts = Val(ProjectDaysTextBox.Text)
        ' Keeps the end date in step with a changed start date, using the same day-count parse as
        ' the Enter selection.
        EndDtTxt.Value = StartDtTxt.Value.AddDays(dts)
    End Sub

    Private Sub EstimatedAmtTxt_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles EstimatedAmtTxt.TextChanged

    End Sub

    Private Sub EstimatedAmtTxt_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles EstimatedAmtTxt.LostFocus
        Dim cc As String
        cc = "{0:" & MdiMainFrm.ComDesimalPlsTextBox.Text & "}"

        ' Empty or non-numeric entries are reset to 0 before formatting, so with N2, typing abc
        ' leaves 0.00.
        If EstimatedAmtTxt.Text = "" OrElse Not IsNumeric(EstimatedAmtTxt.Text) Then
            EstimatedAmtTxt.Text = 0
        End If

        EstimatedAmtTxt.Text = String.Format(cc, CDbl(EstimatedAmtTxt.Text))
        EstimatedAmtTxt.Text = EstimatedAmtTxt.Text.Replace(",", String.Empty)
    End Sub

    Private Sub JobRefNoTXT_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles JobRefNoTXT.TextChanged

    End Sub

    Private Sub JobRefNoTXT_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles JobRefNoTXT.LostFocus
        Dim i As Integer

        Dim Validate As String
        Validate = JobRefNoTXT.Text


        Dim InValid As String
        InValid = "!@#$%^&*()_+=~`*-[{]}|\;:'<,>.?/"

        ' Mid and InStr are 1-based. Each character found in InValid is overwritten with a space,
        ' and the spaces are then removed, so AB-12/3 becomes AB123. Spaces the user typed are
        ' removed too.
        For i = 1 To Len(Validate)
            If InStr(InValid, Mid(Validate, i, 1)) Then
                Mid(Validate, i, 1) = " "
            End If
        Next

        JobRefNoTXT.Text = Validate
        JobRefNoTXT.Text = JobRefNoTXT.Text.Replace(" ", "")

        Dim jobrefno As String

        ' The connection is closed first if it is still open, so that Open does not fail on an
        ' already open connection.
        con2.ConnectionString = Form1.DTConText.Text

        If con2.State = ConnectionState.Open Then
            con2.Close()
        End If

        con2.Open()

        cmd2 = con2.CreateCommand
        cmd2.CommandType = CommandType.Text
        cmd2.CommandText = "Select ProjectRefNo FROM ProjectHead WHERE ProjectRefNo = @ProjectRefNo"
        cmd2.Parameters.AddWithValue("@ProjectRefNo", JobRefNoTXT.Text)
        cmd2.ExecuteNonQuery()
        Dim Rs As SqlDataReader
        Rs = cmd2.ExecuteReader()
        ' Only the first matching row is read. With no match, jobrefno stays Nothing.
        If Rs.Read Then
            jobrefno = Rs.Item(0).ToString
        End If
        con2.Close()

        ' VB compares Nothing as an empty string, so an empty box with no match also counts as
        ' equal; the inner test keeps that case from being reported. A real match clears the box
        ' so that another reference has to be entered.
        If JobRefNoTXT.Text = jobrefno Then
            If JobRefNoTXT.Text <> "" Then
                MsgBox("This reccord already exist")
                JobRefNoTXT.Text = ""
            End If
        End If
    End Sub
End Class
