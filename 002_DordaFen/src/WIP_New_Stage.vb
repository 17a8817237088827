' Adds a workflow stage under the category currently shown in WIP_Dashboard's ComboBox1. Each time
' the form is activated, RectangleShape2 is stretched to cover it. On save, the name is validated
' and rejected if any WIPStages row already has that name in any category. The new stage is given
' a SortOrder one above the table-wide maximum and inserted. The dashboard's stage table is then
' reloaded, and the form stays open for the next entry.
Imports System.Data.SqlClient

Namespace Global.DordaFen
Public Class WIP_New_Stage

    Private Sub WIP_New_Stage_Load(sender As Object, e As EventArgs) Handles MyBase.Load


    End Sub
    Private Sub WIP_New_Stage_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        ' Activated fires every time the form regains focus, so the shape is resized to the
        ' current form size each time.
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub SaveAndNew_Click(sender As Object, e As EventArgs) Handles SaveAndNew.Click
        ' Whitespace-only text counts as empty here.
        If String.IsNullOrWhiteSpace(StageNameTxt.Text) Then
            MessageBox.Show("Please enter stage name.",
                        "Validation",
                        MessageBoxButtons.OK,
                        MessageBoxIcon.Warning)
            Exit Sub
        End If

        Dim stageName As String = StageNameTxt.Text.Trim()
        ' If the dashboard combo is blank, the stage is stored with an empty category string.
        Dim selectedCategory As String = WIP_Dashboard.ComboBox1.Text.Trim()

        Using con As New SqlConnection(Form1.DTConText.Text & ";Persist Security Info=True")
            con.Open()

            ' ---------------- CHECK DUPLICATE ----------------
            Dim checkCmd As New SqlCommand(
            "SELECT COUNT(*) FROM WIPStages WHERE UPPER(WIPStage) = UPPER(@Stage)", con)

            ' The check spans all categories, so entering "closed" is refused because every
            ' category made by the new-category form already has a 'Closed' stage.
            checkCmd.Parameters.AddWithValue("@Stage", stageName)

            Dim exists As Integer = Convert.ToInt32(checkCmd.ExecuteScalar())

            If exists > 0 Then
                MessageBox.Show("Stage already exists. Duplicate not allowed.",
                            "Duplicate",
                            MessageBoxButtons.OK,
                            MessageBoxIcon.Error)
                ' Exiting inside the Using block still disposes the connection.
                Exit Sub
            End If

            ' ---------------- AUTO SORT ORDER ----------------
            Dim getSortCmd As New SqlCommand(
            "SELECT ISNULL(MAX(SortOrder),0) + 1 FROM WIPStages", con)

            Dim newSortOrder As Integer =
            Convert.ToInt32(getSortCmd.ExecuteScalar())

            ' ---------------- INSERT STAGE ----------------
            Dim insertCmd As New SqlCommand(
            "INSERT INTO WIPStages (WIPStage, SortOrder, WIPCategory) VALUES (@Stage, @SortOrder, @WIPCategory)", con)

            insertCmd.Parameters.AddWithValue("@Stage", stageName)
            insertCmd.Parameters.AddWithValue("@SortOrder", newSortOrder)
            insertCmd.Parameters.AddWithValue("@WIPCategory", selectedCategory)

            insertCmd.ExecuteNonQuery()

            MessageBox.Show("Stage saved successfully.",
                        "Success",
                        MessageBoxButtons.OK,
                        MessageBoxIcon.Information)

            ' Clear for next entry
            StageNameTxt.Clear()
            StageNameTxt.Focus()
            ' The stage table is refilled so the dashboard shows the new row, while this form
            ' stays open for another entry.
            WIP_Dashboard.WIPStagesTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            WIP_Dashboard.WIPStagesTableAdapter.Fill(WIP_Dashboard.DordaFenDBDataSet.WIPStages)
        End Using
    End Sub

End Class
End Namespace
