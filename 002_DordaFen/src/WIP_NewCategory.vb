' Adds a new WIP category and gives it its two default stages. The trimmed name is checked
' case-insensitively against WIPCategoryHead and then inserted on one connection. A second
' connection adds 'InTake' (SortOrder 0) and 'Closed' (SortOrder 1) rows to WIPStages for that
' category. After that, the WIP_Dashboard category and stage tables are reloaded, the new category
' is selected in its ComboBox1, and the form closes. A blank or duplicate name exits before
' anything is written.
Imports System.Data.SqlClient

Namespace Global.DordaFen
Public Class WIP_NewCategory
    Private Sub SaveBtn_Click(sender As Object, e As EventArgs) Handles SaveBtn.Click
        Dim newCategory As String = CategoryNameTxt.Text.Trim()
        ' The connection string comes from Form1's DTConText text, with Persist Security Info=True
        ' added so that credentials stay in ConnectionString after the connection opens.
        Dim constr As String = Form1.DTConText.Text & ";Persist Security Info=True"

        ' ---------------- VALIDATION ----------------
        If String.IsNullOrWhiteSpace(newCategory) Then
            ' A blank or whitespace-only entry stops here, before any connection is opened.
            MessageBox.Show("Please enter category name.",
                        "Validation",
                        MessageBoxButtons.OK,
                        MessageBoxIcon.Warning)
            CategoryNameTxt.Focus()
            Exit Sub
        End If

        Try
            ' ---------------- OPEN ONE CONNECTION ----------------
            Using con As New SqlConnection(constr)
                con.Open()

                ' ---------------- CHECK DUPLICATE ----------------
                Dim checkQuery As String = "
                    SELECT COUNT(*) 
                    FROM WIPCategoryHead
                    WHERE UPPER(LTRIM(RTRIM(WIPCategory))) = UPPER(@WIPCategory)
                "

                ' Stored values are trimmed and both sides are upper-cased, so a stored " Paint "
                ' and an entered "paint" both compare as "PAINT", the count is 1, and the save is
                ' blocked.
                Using cmdCheck As New SqlCommand(checkQuery, con)

                    cmdCheck.Parameters.Add("@WIPCategory", SqlDbType.NVarChar, 100).Value = newCategory

                    Dim exists As Integer = Convert.ToInt32(cmdCheck.ExecuteScalar())

                    ' Exit Sub inside the Using blocks still disposes the command and the
                    ' connection, so no row is written.
                    If exists > 0 Then
                        MessageBox.Show("Category already exists.",
                                    "Duplicate",
                                    MessageBoxButtons.OK,
                                    MessageBoxIcon.Warning)
                        CategoryNameTxt.Focus()
                        CategoryNameTxt.SelectAll()
                        Exit Sub
                    End If
                End Using

                ' ---------------- INSERT CATEGORY ----------------
                Dim insertQuery As String = "
                    INSERT INTO WIPCategoryHead (WIPCategory)
                    VALUES (@WIPCategory)
                "

                Using cmdInsert As New SqlCommand(insertQuery, con)

                    cmdInsert.Parameters.Add("@WIPCategory", SqlDbType.NVarChar, 100).Value = newCategory
                    ' This insert is reached only after the duplicate count returned zero on the
                    ' same open connection.
                    cmdInsert.ExecuteNonQuery()

                End Using

            End Using
            ' ---------------- STAGE INSERT (SEPARATE CONNECTION) ----------------
            Dim con1 As New SqlConnection(Form1.DTConText.Text & ";Persist Security Info=True")
            ' The IF NOT EXISTS guards mean a rerun for the same category adds no second InTake or
            ' Closed row.
            Dim cmd1 As New SqlCommand("
    IF NOT EXISTS (
        SELECT 1 FROM WIPStages 
        WHERE WIPStage = 'InTake' AND WIPCategory = @WIPCategory
    )
    BEGIN
        INSERT INTO WIPStages (WIPStage, SortOrder, WIPCategory)
        VALUES ('InTake', 0, @WIPCategory)
    END

    IF NOT EXISTS (
        SELECT 1 FROM WIPStages 
        WHERE WIPStage = 'Closed' AND WIPCategory = @WIPCategory
    )
    BEGIN
        INSERT INTO WIPStages (WIPStage, SortOrder, WIPCategory)
        VALUES ('Closed', 1, @WIPCategory)
    END
", con1)
            ' AddWithValue infers NVarChar from the String value, so this matches the category
            ' text that was just inserted.
            cmd1.Parameters.AddWithValue("@WIPCategory", newCategory)

            ' Failures here are shown in their own message box and are not rethrown, so the
            ' dashboard refresh below still runs.
            Try
                con1.Open()
                cmd1.ExecuteNonQuery()
                MessageBox.Show("WIP stages checked/added successfully.")
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            Finally
                con1.Close()
            End Try
            ' ---------------- REFRESH (OUTSIDE CONNECTION) ----------------
            WIP_Dashboard.WIPCategoryHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            WIP_Dashboard.WIPCategoryHeadTableAdapter.Fill(WIP_Dashboard.DordaFenDBDataSet.WIPCategoryHead)
            WIP_Dashboard.WIPStagesTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            WIP_Dashboard.WIPStagesTableAdapter.Fill(WIP_Dashboard.DordaFenDBDataSet.WIPStages)
            WIP_Dashboard.ComboBox1.Text = newCategory
            CategoryNameTxt.Clear()
            CategoryNameTxt.Focus()
            Me.Close()

        Catch ex As Exception
            ' Any failure while connecting, checking, inserting or refreshing lands here, and the
            ' form stays open.
            MessageBox.Show("Error: " & ex.Message,
                        "Error",
                        MessageBoxButtons.OK,
                        MessageBoxIcon.Error)
        End Try
    End Sub


    ''' <summary>
    ''' Closes the form without saving anything.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

End Class
End Namespace
