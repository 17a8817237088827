' Lists WIP stages in a grid filtered by the category chosen in ComboBox1, and loads the matching
' projects into ProjectHeadDataGridView whenever a stage row is entered. Load fills the category
' and stage tables over the connection string held in Form1.DTConText, then binds the combo and
' sets the stage filter. Stage changes (add, edit, reorder, delete) sit behind UpdateStagesChk,
' which only an Admin can tick; while it is ticked, entering a stage row does not reload projects.
' Project searches by customer, mobile, job ref or WIP number refill the shared ProjectHead table.
' Helper routines merge transaction and ledger rows into SummaryGrid and total them per voucher,
' or count WIP projects per stage.
Imports System.Data.SqlClient
Namespace Global.DordaFen
Partial Public Class WIP_Dashboard
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Keeps the cursor at the offset inside the form that was captured on mouse-down. For example,
    ''' pressing at screen (500,300) with the form at Left 400, Top 250 stores offset (100,50);
    ''' moving the cursor to (520,310) then puts the form at (420,260).
    ''' </summary>
    Private Sub MoveLbl_MouseMove(sender As Object, e As Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseMove
        If drag Then
            Top = Cursor.Position.Y - mousey
            Left = Cursor.Position.X - mousex
        End If

    End Sub

    ''' <summary>
    ''' Records where the cursor sits relative to the form's top-left corner, so MouseMove can
    ''' follow the cursor without the form jumping.
    ''' </summary>
    Private Sub MoveLbl_MouseDown(sender As Object, e As Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseDown
        drag = True
        mousex = Cursor.Position.X - Left
        mousey = Cursor.Position.Y - Top
    End Sub

    Private Sub MoveLbl_MouseUp(sender As Object, e As Windows.Forms.MouseEventArgs) Handles MoveLbl.MouseUp
        drag = False
        ' Repaints the form once dragging stops.
        Refresh()
    End Sub


    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub


    ''' <summary>
    ''' Weighted brightness uses the 0.299/0.587/0.114 luma weights on 0–255 channels. LightBlue
    ''' (173,216,230) gives about 204.7, which counts as light. SteelBlue (70,130,180) gives about
    ''' 117.8, which counts as dark. The comparison is strict, so exactly 186 counts as dark.
    ''' </summary>
    Private Function IsColorLight(clr As Color) As Boolean
        Dim brightness As Double = (clr.R * 0.299 + clr.G * 0.587 + clr.B * 0.114)
        Return brightness > 186 ' Adjusted threshold
    End Function




    Private Sub FormatRows()
        ' The fifteen palette colours repeat by row index, so row 15 gets LightBlue again. The
        ' last two are dark enough to need white text.
        Dim colors As Color() = {
            Color.LightBlue,
            Color.LightGreen, Color.LightCoral, Color.Khaki, Color.Plum,
            Color.LightSalmon, Color.LightSkyBlue, Color.PaleTurquoise, Color.MistyRose,
            Color.Thistle, Color.PeachPuff, Color.PowderBlue, Color.LemonChiffon,
            Color.MediumSeaGreen, Color.SteelBlue
        }


        For i As Integer = 0 To WIPStagesDataGridView.Rows.Count - 1
            ' The placeholder new row keeps its default style.
            If Not WIPStagesDataGridView.Rows(i).IsNewRow Then
                Dim backColor = colors(i Mod colors.Length)
                WIPStagesDataGridView.Rows(i).DefaultCellStyle.BackColor = backColor

                ' Set font color based on background color brightness
                If IsColorLight(backColor) Then
                    WIPStagesDataGridView.Rows(i).DefaultCellStyle.ForeColor = Color.Black ' Light background -> Black font
                Else
                    WIPStagesDataGridView.Rows(i).DefaultCellStyle.ForeColor = Color.White ' Dark background -> White font
                End If
            End If
        Next

    End Sub

    Private Sub WIPStagesDataGridView_DataBindingComplete(sender As Object, e As DataGridViewBindingCompleteEventArgs) Handles WIPStagesDataGridView.DataBindingComplete

        ' Colours are assigned by row position before the grid is sorted ascending on column 1,
        ' the column StageReOrderCheck reveals for editing the order.
        FormatRows()
        WIPStagesDataGridView.Sort(WIPStagesDataGridView.Columns(1), System.ComponentModel.ListSortDirection.Ascending)
    End Sub

    ''' <summary>
    ''' Validate commits the cell being edited and EndEdit pushes it into the DataSet. Only then
    ''' does UpdateAll write every changed table; without the first two calls, an in-progress edit
    ''' would be left out.
    ''' </summary>
    Private Sub WIPStagesBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles WIPStagesBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.WIPStagesBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)
    End Sub

    Private Sub WIP_Dashboard_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Each adapter's connection string is replaced before its Fill, so the data comes from the
        ' database named in Form1's DTConText text.
        WIPCategoryHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.WIPCategoryHeadTableAdapter.Fill(Me.DordaFenDBDataSet.WIPCategoryHead)
        WIPStagesTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.WIPStagesTableAdapter.Fill(Me.DordaFenDBDataSet.WIPStages)
        ' Bound here, once the form has its binding context: on Mono a combo bound in
        ' InitializeComponent before it has one never lists the categories.
        ComboBox1.DisplayMember = "WIPCategory"
        ComboBox1.DataSource = WIPCategoryHeadBindingSource
        WIPStagesDataGridView.AllowDrop = True
        WIPStagesDataGridView.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        WIPStagesDataGridView.MultiSelect = False
        ' The default search mode matches the "WIP Number" branch in SearchText2_TextChanged.
        ItemSearchModeComboBox.Text = "WIP Number"
        ' Moves grid column 21 to display position 3, so the grid needs at least 22 columns.
        ProjectHeadDataGridView.Columns(21).DisplayIndex = 3

        ' Single quotes are doubled inside the filter literal, so a category such as O'Neil
        ' becomes 'O''Neil'. The filter is built once here from the combo's text at load.
        WIPStagesBindingSource.Filter = "WIPCategory = '" & ComboBox1.Text.Replace("'", "''") & "'"

    End Sub

    Private Sub FillByStatusBranchToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByStatusBranchToolStripButton.Click
        Try
            ' Any exception from the fill is shown as a message instead of propagating.
            Me.ProjectHeadTableAdapter.FillByStatusBranch(Me.DordaFenDBDataSet.ProjectHead, ProjectStatusToolStripTextBox.Text, ProjBranchToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub WIPStagesDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles WIPStagesDataGridView.CellContentClick

    End Sub

    Private Sub WIPStagesDataGridView_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles WIPStagesDataGridView.CellEnter
        ' With UpdateStagesChk unticked, entering a stage clears the WIP details and reloads
        ' projects for that stage. With it ticked, moving around the grid for stage editing leaves
        ' the project view as it is.
        If UpdateStagesChk.Checked = False Then
            WIPLabel.Text = ""
            CutomerLBL.Text = ""
            DescriptionLBL.Text = ""
            VoucherSummaryGrid.Rows.Clear()
            SearchText2.Text = ""
            ProjectHeadDataGridView.DataSource = DordaFenDBDataSet.ProjectHead
            ProjectHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
            ' Cell 0 of the current row gives the stage name, combined with the main frame's
            ' branch label and the selected category.
            ProjectHeadTableAdapter.FillByStatusBranchWIPCategory(Me.DordaFenDBDataSet.ProjectHead, WIPStagesDataGridView.CurrentRow.Cells(0).Value, MdiMainFrm.branchlbl.Text, ComboBox1.Text)
            ' The summary and ledger grids are shown only when the stage has at least one project.
            If ProjectHeadDataGridView.RowCount <> 0 Then
                SummaryGrid.Visible = True
                LedgerMainTBLDataGridView.Visible = True
            Else
                SummaryGrid.Visible = False
                LedgerMainTBLDataGridView.Visible = False

            End If
            TabControl1.SelectedIndex = 0
        End If
    End Sub

    Private Sub AddStageButton_Click(sender As Object, e As EventArgs) Handles AddStageButton.Click
        WIP_New_Stage.ShowDialog()
    End Sub

    Private Sub EditStageBtn_Click(sender As Object, e As EventArgs) Handles EditStageBtn.Click
        If WIPStagesDataGridView.CurrentRow Is Nothing Then Exit Sub
        ' "InTake" and "Closed" are the protected default stages and cannot be renamed here.
        If WIPStagesDataGridView.CurrentRow.Cells(0).Value = "InTake" Or WIPStagesDataGridView.CurrentRow.Cells(0).Value = "Closed" Then
            MsgBox("Cannot edit default stages.")
        Else
            ' The edit dialog receives the current name and starts with an empty new-name box.
            WIP_Edit_Stage.PresentStageNameTxt.Text = WIPStagesDataGridView.CurrentRow.Cells(0).Value
            WIP_Edit_Stage.NewStageNameTxt.Text = ""
            WIP_Edit_Stage.ShowDialog()
        End If
    End Sub

    Private Sub StageReOrderCheck_CheckedChanged(sender As Object, e As EventArgs) Handles StageReOrderCheck.CheckedChanged
        ' The order column and its save button are shown and hidden together.
        If StageReOrderCheck.Checked = True Then
            WIPStagesDataGridView.Columns(1).Visible = True
            SaveSortOrder.Visible = True
        Else
            WIPStagesDataGridView.Columns(1).Visible = False
            SaveSortOrder.Visible = False
        End If
    End Sub

    Private Sub WIPStagesDataGridView_LostFocus(sender As Object, e As EventArgs) Handles WIPStagesDataGridView.LostFocus

    End Sub

    Private Sub SaveSortOrder_Click(sender As Object, e As EventArgs) Handles SaveSortOrder.Click
        ' Uses the same save sequence as the navigator's save item, then closes the dashboard.
        Me.Validate()
        Me.WIPStagesBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)
        Me.Close()
    End Sub

    Private Sub NewBtn_Click(sender As Object, e As EventArgs) Handles NewBtn.Click
        NewProject.MdiParent = MdiMainFrm
        NewProject.Show()
        ' The new project starts with the category chosen on this dashboard.
        NewProject.ComboBox1.Text = ComboBox1.Text
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        ' WIPLabel is cleared whenever a stage row is entered, so empty text means no WIP has been
        ' picked since then.
        If WIPLabel.Text = "" Then
            MsgBox("Please select a WIP")
        Else
            AttachDocFrm.MdiParent = MdiMainFrm
            AttachDocFrm.HeadTxt.Text = "Projects"
            AttachDocFrm.DocNameTxt.Text = ""
            ' The document number is the first cell of the current project row.
            AttachDocFrm.DocNoTxt.Text = ProjectHeadDataGridView.CurrentRow.Cells(0).Value
            AttachDocFrm.Show()
        End If
    End Sub

    Private Sub WIP_Dashboard_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' Stretches the shape over the whole client area from the top-left corner each time the
        ' form is activated.
        RectangleShape2.Width = Width
        RectangleShape2.Height = Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0

    End Sub

    Private Sub DeletStageBtn_Click(sender As Object, e As EventArgs) Handles DeletStageBtn.Click
        ' AndAlso checks for Nothing before reading cells, so with no current row the code falls
        ' through to the selection warning below.
        If WIPStagesDataGridView.CurrentRow IsNot Nothing AndAlso (WIPStagesDataGridView.CurrentRow.Cells(0).Value = "InTake" Or WIPStagesDataGridView.CurrentRow.Cells(0).Value = "Closed") Then
            MsgBox("Cannot delete default stages.")
        Else
            ' Ensure a row is selected
            If WIPStagesDataGridView.CurrentRow Is Nothing Then
                MessageBox.Show("Please select a stage to delete.", "No Selection", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If

            ' Get stage name from selected row
            Dim selectedStage As String = WIPStagesDataGridView.CurrentRow.Cells(0).Value.ToString()

            ' Check if the stage is an empty string
            If selectedStage.Trim() = "" Then
                MessageBox.Show("Invalid Stage selected.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            ' Appends Persist Security Info to the same connection string the adapters use.
            Dim connString As String = Form1.DTConText.Text & ";Persist Security Info=True"

            ' One connection serves both the usage check and the delete. Using closes it on every
            ' exit path, including the early Exit Sub.
            Using conn As New SqlConnection(connString)
                conn.Open()

                ' Check if the stage is used in ProjectHead
                Dim checkQuery As String = "SELECT COUNT(*) FROM ProjectHead WHERE ProjectStatus = @Stage"
                Using checkCmd As New SqlCommand(checkQuery, conn)
                    checkCmd.Parameters.AddWithValue("@Stage", selectedStage)
                    ' Counts projects whose ProjectStatus equals the stage name; any count above
                    ' zero blocks the delete.
                    Dim recordCount As Integer = Convert.ToInt32(checkCmd.ExecuteScalar())

                    If recordCount > 0 Then
                        MessageBox.Show("Cannot delete this stage. It is already used.", "Delete Blocked", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        Exit Sub
                    End If
                End Using

                ' Delete the stage from WIPStages
                Dim deleteQuery As String = "DELETE FROM WIPStages WHERE WIPStage = @Stage"
                ' The parameterised delete removes every WIPStages row with that name. The grid is
                ' refilled afterwards so it matches the database.
                Using cmd As New SqlCommand(deleteQuery, conn)
                    cmd.Parameters.AddWithValue("@Stage", selectedStage)
                    cmd.ExecuteNonQuery()
                End Using

                MessageBox.Show("Stage deleted successfully.", "Success", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End Using

            ' Refresh DataGridView
            WIPStagesTableAdapter.Fill(DordaFenDBDataSet.WIPStages)
        End If
    End Sub

    Private Sub UpdateStagesChk_CheckedChanged(sender As Object, e As EventArgs) Handles UpdateStagesChk.CheckedChanged
        ' Admin status is read from the main frame's role label text.
        If MdiMainFrm.UserRollLbl.Text = "Admin" Then
            If UpdateStagesChk.Checked = True Then
                StagePanel.Visible = True
            Else
                StagePanel.Visible = False
            End If
        Else
            If UpdateStagesChk.Checked Then
                ' Unticking the box re-fires this handler with Checked False. The inner If then
                ' fails, so the message appears only once.
                UpdateStagesChk.Checked = False
                MsgBox("Admin Only.")
            End If
        End If
    End Sub

    Private Sub DeleteBtn_Click(sender As Object, e As EventArgs) Handles DeleteBtn.Click
        If MdiMainFrm.UserRollLbl.Text = "Admin" Then
            ' A WIP is deleted only when SummaryGrid holds no transaction rows. Non-admins get no
            ' response at all.
            If SummaryGrid.RowCount = 0 Then
                ' RemoveCurrent marks the row deleted in the DataSet, and UpdateAll sends that
                ' delete to the database. The button is then disabled so the next row is not
                ' removed by a second click.
                Me.ProjectHeadBindingSource.RemoveCurrent()
                Me.Validate()
                Me.ProjectHeadBindingSource.EndEdit()
                Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)
                MsgBox("Deleted")
                DeleteBtn.Enabled = False
            Else
                MsgBox("WIP Connected with transactions.")
            End If
        End If
    End Sub

    Private Sub FillByMSBranchMSWIPRefToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByMSBranchMSWIPRefToolStripButton.Click
        Try
            ' Any exception from the fill is shown as a message instead of propagating.
            Me.TransactionSingleTBLTableAdapter.FillByMSBranchMSWIPRef(Me.DordaFenDBDataSet.TransactionSingleTBL, MSBranchToolStripTextBox.Text, MSWIPRefToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub FillByPBToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByPBToolStripButton.Click
        Try
            ' Any exception from the fill is shown as a message instead of propagating.
            Me.LedgerVoucherTBLTableAdapter.FillByPB(Me.DordaFenDBDataSet.LedgerVoucherTBL, LedSingProjectRefToolStripTextBox.Text, LedSinBranchToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Copies rows from both source grids cell by cell into SummaryGrid, then sums column 5 per
    ''' value in column 1. For example, rows (V1, 100), (V1, 50) and (V2, 20) become V1 = 150 and V2
    ''' = 20.
    ''' </summary>
    Private Sub CopyToSummaryGrid()
        SummaryGrid.Rows.Clear()

        ' Copy from TransactionSingleTBLDataGridView
        For Each sourceRow As DataGridViewRow In TransactionSingleTBLDataGridView.Rows
            If Not sourceRow.IsNewRow Then
                SummaryGrid.Rows.Add(GetRowValues(sourceRow))
            End If
        Next

        ' Copy from LedgerVoucherTBLDataGridView
        For Each sourceRow As DataGridViewRow In LedgerVoucherTBLDataGridView.Rows
            If Not sourceRow.IsNewRow Then
                SummaryGrid.Rows.Add(GetRowValues(sourceRow))
            End If
        Next

        VoucherSummaryGrid.Rows.Clear()

        ' Dictionary to store grouped data
        Dim groupedData As New Dictionary(Of String, Decimal)()

        ' Loop through SummaryGrid and group data by VoucherRefNo
        For Each row As DataGridViewRow In SummaryGrid.Rows
            If Not row.IsNewRow Then
                Dim vrValue As String = row.Cells(1).Value.ToString() ' VoucherRefNo is at index 1
                Dim amountValue As Decimal = 0
                ' An amount that fails to parse adds 0, because TryParse sets its output to zero
                ' on failure.
                Decimal.TryParse(row.Cells(5).Value.ToString(), amountValue) ' Amount is at index 5

                ' Dictionary keys use the default ordinal comparer, so "v1" and "V1" are totalled
                ' separately.
                If groupedData.ContainsKey(vrValue) Then
                    groupedData(vrValue) += amountValue
                Else
                    groupedData.Add(vrValue, amountValue)
                End If
            End If
        Next

        ' Add grouped data to VoucherSummaryGrid
        For Each entry In groupedData
            VoucherSummaryGrid.Rows.Add(entry.Key, entry.Value)
        Next

    End Sub


    Private Function GetRowValues(row As DataGridViewRow) As Object()
        ' Sizes the array to the cell count; a row with no cells yields an empty array.
        Dim values(row.Cells.Count - 1) As Object
        For i As Integer = 0 To row.Cells.Count - 1
            values(i) = row.Cells(i).Value
        Next
        Return values
    End Function

    Private Sub SearchText2_TextChanged(sender As Object, e As EventArgs) Handles SearchText2.TextChanged
        ' Empty text triggers no query, so the grid keeps its last results.
        If SearchText2.Text = "" Then
        Else
            ' Each mode resets the connection string before its fill. Only the WIP Number search
            ' also filters by the main frame's branch.
            If ItemSearchModeComboBox.Text = "Customer" Then
                ProjectHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                ProjectHeadTableAdapter.FillByProjectCustomer(Me.DordaFenDBDataSet.ProjectHead, SearchText2.Text)
            End If
            If ItemSearchModeComboBox.Text = "Mob Number" Then
                ProjectHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                ProjectHeadTableAdapter.FillByProjectCustomerMobile(Me.DordaFenDBDataSet.ProjectHead, SearchText2.Text)
            End If
            If ItemSearchModeComboBox.Text = "Job Ref" Then
                ProjectHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                ProjectHeadTableAdapter.FillByProjectRefNo(Me.DordaFenDBDataSet.ProjectHead, SearchText2.Text)
            End If
            If ItemSearchModeComboBox.Text = "WIP Number" Then
                Dim wipNo As Integer
                ' Only whole numbers are searched; text such as "12a" leaves the table unchanged.
                If Integer.TryParse(SearchText2.Text, wipNo) Then
                    ProjectHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
                    ProjectHeadTableAdapter.FillByVB(Me.DordaFenDBDataSet.ProjectHead, wipNo, MdiMainFrm.branchlbl.Text)
                End If
            End If
        End If
    End Sub

    Private Sub ItemSearchModeComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ItemSearchModeComboBox.SelectedIndexChanged
        ' Returns focus to the search box so typing can continue straight after picking a mode.
        SearchText2.Focus()
    End Sub

    ''' <summary>
    ''' Counts projects with status "WIP" per WIPStage value and skips blank stages. The stage
    ''' grid's rows are then replaced with name/count pairs. For example, WIP rows at Cutting,
    ''' Cutting and Glazing give Cutting 2 and Glazing 1.
    ''' </summary>
    Private Sub LoadWIPStageCounts()
        Dim stageCounts As New Dictionary(Of String, Integer)()

        For Each row As DataGridViewRow In ProjectHeadDataGridView.Rows
            If row.IsNewRow Then Continue For

            ' A null cell is treated as an empty string before comparing.
            Dim status As String = If(row.Cells("ProjectStatus").Value, "").ToString()
            If status = "WIP" Then
                Dim stage As String = If(row.Cells("WIPStage").Value, "").ToString()


                If stage <> "" Then
                    If stageCounts.ContainsKey(stage) Then
                        stageCounts(stage) += 1
                    Else
                        stageCounts.Add(stage, 1)
                    End If
                End If
            End If
        Next

        ' Update WIPStagesDataGridView
        WIPStagesDataGridView.Rows.Clear()

        For Each stageEntry In stageCounts
            WIPStagesDataGridView.Rows.Add(stageEntry.Key, stageEntry.Value)
        Next


    End Sub

    Private Sub ProjectHeadDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles ProjectHeadDataGridView.CellContentClick
        ' Clicks on the header row (index -1) are ignored. Only column 8 opens the stage update
        ' dialog, which is shown modally.
        If e.RowIndex < 0 Then Exit Sub
        If e.ColumnIndex = 8 Then
            Wip_Stage_Update.ShowDialog()
        End If

    End Sub

End Class
End Namespace
