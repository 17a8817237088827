' Lets the user move a project to another WIP stage. On load it fills the stage list for the
' dashboard's chosen category and pre-fills the project number and current stage from the
' dashboard's selected row. Saving first updates the ProjectHead row's status and modified date.
' Only if that update matched a row does it append a "Stage Updated" entry to WIPNotes. It then
' closes and refills the dashboard's project grid for its selected stage and the current branch.
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Drawing.Printing

Namespace Global.DordaFen
Public Class Wip_Stage_Update
    Private Sub Wip_Stage_Update_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The adapter's connection string must be set before filling. It is read from Form1's text
        ' box, like every connection in this form.
        Me.WIPStagesTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.WIPStagesTableAdapter.FillByWIPCategory(Me.DordaFenDBDataSet.WIPStages, WIP_Dashboard.ComboBox1.Text)
        ' This needs the dashboard to have a current row. Cell 0 fills the project number and cell
        ' 8 the current stage.
        Me.ProjVcNoTxt.Text = WIP_Dashboard.ProjectHeadDataGridView.CurrentRow.Cells(0).Value
        Me.WipStageCmb.Text = WIP_Dashboard.ProjectHeadDataGridView.CurrentRow.Cells(8).Value
    End Sub

    ''' <summary>
    ''' This is a weighted RGB sum. Khaki (240,230,140) gives about 222.7, which is above 186, so it
    ''' counts as light. SteelBlue (70,130,180) gives about 117.8, so it counts as dark.
    ''' </summary>
    Private Function IsColorLight(clr As Color) As Boolean
        Dim luminance As Double = (clr.R * 0.299 + clr.G * 0.587 + clr.B * 0.114)
        Return luminance > 186
    End Function

    Private Sub FormatRows()
        Dim colors As Color() = {
        Color.LightBlue, Color.LightGreen, Color.LightCoral, Color.Khaki, Color.Plum,
        Color.LightSalmon, Color.LightSkyBlue, Color.PaleTurquoise, Color.MistyRose,
        Color.Thistle, Color.PeachPuff, Color.PowderBlue, Color.LemonChiffon,
        Color.MediumSeaGreen, Color.SteelBlue
    }


        For i As Integer = 0 To WIPStagesDataGridView.Rows.Count - 1
            If Not WIPStagesDataGridView.Rows(i).IsNewRow Then
                ' Colours repeat by row index modulo 15, so row 15 is LightBlue again. The
                ' placeholder new row is skipped but still uses up an index.
                Dim rowColor As Color = colors(i Mod colors.Length)
                WIPStagesDataGridView.Rows(i).DefaultCellStyle.BackColor = rowColor

                ' Light backgrounds get black text and dark ones get white text. Only
                ' MediumSeaGreen and SteelBlue in this palette fall at or below the threshold.
                If IsColorLight(rowColor) Then
                    WIPStagesDataGridView.Rows(i).DefaultCellStyle.ForeColor = Color.Black
                Else
                    WIPStagesDataGridView.Rows(i).DefaultCellStyle.ForeColor = Color.White
                End If
            End If
        Next
    End Sub

    Private Sub WIPStagesDataGridView_DataBindingComplete(sender As Object, e As DataGridViewBindingCompleteEventArgs) Handles WIPStagesDataGridView.DataBindingComplete
        ' This runs after each fill. Rows are coloured and then sorted ascending by the second
        ' column.
        FormatRows()
        WIPStagesDataGridView.Sort(WIPStagesDataGridView.Columns(1), System.ComponentModel.ListSortDirection.Ascending)
    End Sub

    Private Sub SaveAndNew_Click(sender As Object, e As EventArgs) Handles SaveAndNew.Click
        If ProjVcNoTxt.Text.Trim() = "" Then
            MessageBox.Show("Please enter Project VC No.", "Missing Data", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return
        End If

        If WipStageCmb.Text.Trim() = "" Then
            MessageBox.Show("Please select WIP Stage.", "Missing Data", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return
        End If

        ' The connection string is Form1's text with Persist Security Info appended.
        Dim TrDT As String = Form1.DTConText.Text & ";Persist Security Info=True"

        Using conn As New SqlConnection(TrDT)
            Dim query As String = "UPDATE ProjectHead 
                           SET ProjectStatus = @ProjectStatus,
                               DateModified = @DateModified
                           WHERE ProjVcNo = @ProjVcNo"

            Using cmd As New SqlCommand(query, conn)
                cmd.Parameters.AddWithValue("@ProjectStatus", WipStageCmb.Text.Trim())
                cmd.Parameters.AddWithValue("@ProjVcNo", ProjVcNoTxt.Text.Trim())
                ' DateModified is sent as text in day-month-year form with a 12-hour clock and
                ' AM/PM.
                cmd.Parameters.AddWithValue("@DateModified", DateTime.Now.ToString("dd-MM-yyyy hh:mm:ss tt"))

                Try
                    conn.Open()
                    Dim rowsAffected As Integer = cmd.ExecuteNonQuery()

                    ' Zero rows means no ProjectHead row has this number. The history note below
                    ' is only written when the stage update succeeded.
                    If rowsAffected > 0 Then

                    Else
                        MessageBox.Show("Project VC No not found.", "Not Found", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        Return
                    End If
                Catch ex As Exception
                    ' Any open or execute failure stops the save here. No note is written and the
                    ' form stays open.
                    MessageBox.Show("Error: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Return
                End Try
            End Using
        End Using

        Try
            Dim connectionString As String = Form1.DTConText.Text & ";Persist Security Info=True"

            Using connection As New SqlConnection(connectionString)
                ' The note's details come from the first cell of the selected row in the stage
                ' grid, not from the combo box text.
                Dim del As String = CStr(WIPStagesDataGridView.CurrentRow.Cells(0).Value)
                connection.Open()

                Dim sqlQuery As String = "INSERT INTO WIPNotes (WIPNoteNo, WIPNoteBranch, WIPNoteDatetime, WIPNoteUser, WIPNoteAction, WIPNoteDetails) " &
                    "VALUES (@WIPNoteNo, @WIPNoteBranch, @WIPNoteDatetime, @WIPNoteUser, @WIPNoteAction, @WIPNoteDetails)"

                Using command As New SqlCommand(sqlQuery, connection)
                    command.Parameters.Add("@WIPNoteNo", SqlDbType.VarChar, 100).Value = Me.ProjVcNoTxt.Text
                    ' The branch and user are read from labels on the main MDI form.
                    command.Parameters.Add("@WIPNoteBranch", SqlDbType.VarChar, 100).Value = MdiMainFrm.branchlbl.Text
                    command.Parameters.Add("@WIPNoteDatetime", SqlDbType.VarChar, 100).Value = DateTime.Now.ToString("dd/MM/yyyy hh:mm:ss tt")
                    command.Parameters.Add("@WIPNoteUser", SqlDbType.VarChar, 50).Value = MdiMainFrm.UserLBL.Text
                    command.Parameters.Add("@WIPNoteAction", SqlDbType.VarChar, 50).Value = "Stage Updated"
                    command.Parameters.Add("@WIPNoteDetails", SqlDbType.VarChar).Value = del

                    command.ExecuteNonQuery()
                End Using

            End Using
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        Me.Close()

        WIP_Dashboard.ProjectHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        ' The dashboard is refilled using its own stage grid's current row and the current branch,
        ' so it shows projects of the stage selected there.
        WIP_Dashboard.ProjectHeadTableAdapter.FillByStatusBranch(WIP_Dashboard.DordaFenDBDataSet.ProjectHead, WIP_Dashboard.WIPStagesDataGridView.CurrentRow.Cells(0).Value, MdiMainFrm.branchlbl.Text)
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub Wip_Stage_Update_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' The rectangle shape is stretched to the form's full size each time the form is
        ' activated.
        Me.RectangleShape2.Width = Me.Width
        Me.RectangleShape2.Height = Me.Height
        Me.RectangleShape2.Left = 0
        Me.RectangleShape2.Top = 0
    End Sub

    Private Sub FillByWIPCategoryToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByWIPCategoryToolStripButton.Click
        Try
            ' This refills the stage list using the category typed in the toolstrip box instead of
            ' the dashboard's combo.
            Me.WIPStagesTableAdapter.FillByWIPCategory(Me.DordaFenDBDataSet.WIPStages, Me.WIPCategoryToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub
End Class
End Namespace
