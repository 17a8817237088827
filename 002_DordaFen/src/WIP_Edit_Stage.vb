' Renames a WIP stage and carries the new name onto every project that used the old one. The save
' handler checks the two names and refuses the InTake and Closed stages. It also refuses a new
' name that already exists in any letter case. It then runs two updates on one connection and
' reloads the dashboard's stage table.
Imports System.Data.SqlClient
Namespace Global.DordaFen
Public Class WIP_Edit_Stage
    Private Sub WIP_Edit_Stage_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub UpdateBtn_Click(sender As Object, e As EventArgs)


    End Sub
    Private Sub WIP_Edit_Stage_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        RectangleShape2.Width = Width
        RectangleShape2.Height = Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub SaveAndNew_Click(sender As Object, e As EventArgs) Handles SaveAndNew.Click
        ' === Validate Input ===
        If PresentStageNameTxt.Text.Trim() = "" Or NewStageNameTxt.Text.Trim() = "" Then
            MessageBox.Show("Please enter both Present Stage and New Stage.", "Missing Data", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        ' Both names are trimmed before every check and update, so whitespace-only input counts as
        ' missing.
        Dim presentStage As String = PresentStageNameTxt.Text.Trim()
        Dim newStage As String = NewStageNameTxt.Text.Trim()

        ' === Prevent editing default stages ===
        If presentStage.Equals("InTake", StringComparison.OrdinalIgnoreCase) Or
           presentStage.Equals("Closed", StringComparison.OrdinalIgnoreCase) Then
            ' The default names are compared ignoring case, so a present stage typed as intake is
            ' refused too.
            MessageBox.Show("Default stages (InTake, Closed) cannot be edited.", "Not Allowed", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        ' The extra setting is added only for this connection; the dashboard refresh below uses
        ' the box text unchanged.
        Dim connectionString As String = Form1.DTConText.Text & ";Persist Security Info=True"

        Using con As New SqlConnection(connectionString)
            con.Open()

            ' === Check if new stage already exists (case-insensitive check) ===
            Dim checkQuery As String = "SELECT COUNT(*) FROM WIPStages WHERE UPPER(WIPStage) = UPPER(@NewStage)"
            Dim checkCmd As New SqlCommand(checkQuery, con)
            checkCmd.Parameters.AddWithValue("@NewStage", newStage)
            ' Both sides go through UPPER, so a case-only rename such as Design to DESIGN matches
            ' the existing row and is refused.
            Dim exists As Integer = Convert.ToInt32(checkCmd.ExecuteScalar())

            If exists > 0 Then
                MessageBox.Show("Stage already exists (even in different letter case).", "Duplicate Found", MessageBoxButtons.OK, MessageBoxIcon.Information)
                ' Leaving here skips both updates and the dashboard refresh.
                Exit Sub
            End If

            ' === Update WIPStages table ===
            Dim updateStagesQuery As String = "UPDATE WIPStages SET WIPStage = @NewStage WHERE WIPStage = @PresentStage"
            Dim stagesCmd As New SqlCommand(updateStagesQuery, con)
            stagesCmd.Parameters.AddWithValue("@NewStage", newStage)
            stagesCmd.Parameters.AddWithValue("@PresentStage", presentStage)
            Dim stagesAffected As Integer = stagesCmd.ExecuteNonQuery()

            ' === Update ProjectHead table ===
            Dim updateHeadQuery As String = "UPDATE ProjectHead SET ProjectStatus = @NewStage WHERE ProjectStatus = @PresentStage"
            Dim headCmd As New SqlCommand(updateHeadQuery, con)
            headCmd.Parameters.AddWithValue("@NewStage", newStage)
            headCmd.Parameters.AddWithValue("@PresentStage", presentStage)
            ' Projects hold the stage name as text, so renaming Design to Build moves every Design
            ' project to Build.
            Dim headAffected As Integer = headCmd.ExecuteNonQuery()

            ' If no stage matched the present name, both counts are 0 and this message still
            ' appears.
            MessageBox.Show("Stage updated successfully." & vbCrLf &
                            "Stages Rows: " & stagesAffected & vbCrLf &
                            "Head Rows: " & headAffected, "Success", MessageBoxButtons.OK, MessageBoxIcon.Information)

            ' Close does not end the handler, so execution continues past End Using to the
            ' refresh.
            Me.Close()
        End Using

        ' Refresh stage table on dashboard
        WIP_Dashboard.WIPStagesTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        WIP_Dashboard.WIPStagesTableAdapter.Fill(WIP_Dashboard.DordaFenDBDataSet.WIPStages)
    End Sub


End Class
End Namespace
