' A picker window that loads project heads into a grid, narrows them as the user types, and hands
' the chosen project's first-column value to whichever of four transaction forms is open. On load,
' the adapter takes its connection string from Form1.DTConText and its branch from
' MdiMainFrm.branchlbl, so those must already hold values. A label works as a drag handle for
' moving the window.
Namespace Global.DordaFen
Public Class SelectWIP
    ''' <summary>
    ''' Drag state shared by the three MoveLbl handlers: the flag is set on mouse down and cleared
    ''' on mouse up, and the two offsets are captured once per drag.
    ''' </summary>
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer
    Private Sub MoveLbl_MouseMove(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseMove
        If drag Then
            Me.Top = MousePosition.Y - mousey
            Me.Left = MousePosition.X - mousex
        End If
    End Sub

    Private Sub MoveLbl_MouseDown(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseDown
        drag = True
        ' The offset is the cursor's distance from the form's corner. With the cursor at X 500 and
        ' Left at 420, mousex is 80; when the cursor later reaches 600, Left becomes 520, so the
        ' grab point stays under the cursor.
        mousex = MousePosition.X - Me.Left
        mousey = MousePosition.Y - Me.Top
    End Sub

    Private Sub MoveLbl_MouseUp(sender As Object, e As MouseEventArgs) Handles MoveLbl.MouseUp
        drag = False
        Me.Refresh()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub ProjectHeadBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles ProjectHeadBindingNavigatorSaveItem.Click
        ' Validate commits the control being edited, EndEdit pushes the row into the table, and
        ' only then does UpdateAll write the dataset's changes.
        Me.Validate()
        Me.ProjectHeadBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub

    Private Sub SelectWIP_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ItemSearchModeComboBox.Text = "Party Name"


        Me.ProjectHeadTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        ' The connection string is set before Fill, because Fill opens that connection; "Closed"
        ' is passed as the status argument.
        Me.ProjectHeadTableAdapter.FillByStatusNotEqualBranch(Me.DordaFenDBDataSet.ProjectHead, "Closed", MdiMainFrm.branchlbl.Text)

        SearchText2.Focus()
    End Sub

    Private Sub FillByStatusNotEqualBranchToolStripButton_Click(sender As Object, e As EventArgs) Handles FillByStatusNotEqualBranchToolStripButton.Click
        Try
            ' Same query as on load, but both arguments come from the toolbar boxes; any error is
            ' only shown to the user.
            Me.ProjectHeadTableAdapter.FillByStatusNotEqualBranch(Me.DordaFenDBDataSet.ProjectHead, ProjectStatusToolStripTextBox.Text, ProjBranchToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub SelectWIP_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' Redone on every activation, so the rectangle matches the form's current size.
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0

    End Sub

    ''' <summary>
    ''' Escapes text for a DataView filter. Wildcard and bracket characters are wrapped in brackets
    ''' so they match literally, and quotes are doubled so they cannot end the string. For example,
    ''' "50%" becomes "50[%]" and "O'Neil" becomes "O''Neil".
    ''' </summary>
    Private Function EscapeFilterText(value As String) As String
        Dim sb As New System.Text.StringBuilder()
        For Each ch As Char In value
            Select Case ch
                Case "["c, "]"c, "*"c, "%"c
                    sb.Append("[").Append(ch).Append("]")
                Case "'"c
                    sb.Append("''")
                Case Else
                    sb.Append(ch)
            End Select
        Next
        Return sb.ToString()
    End Function

    Private Sub SearchText2_TextChanged(sender As Object, e As EventArgs) Handles SearchText2.TextChanged

        ' Only an exact match of the combo text picks a column; any other text leaves the previous
        ' filter in place. Empty search text gives '%%', which matches every row whose value is
        ' not null.
        If ItemSearchModeComboBox.Text = "Party Name" Then
            ProjectHeadBindingSource.Filter = ("ProjectCustomer Like '%" + (EscapeFilterText(SearchText2.Text) + "%'"))
        End If
        If ItemSearchModeComboBox.Text = "Party Mob" Then
            ProjectHeadBindingSource.Filter = ("ProjectCustomerMobile Like '%" + (EscapeFilterText(SearchText2.Text) + "%'"))
        End If
        If ItemSearchModeComboBox.Text = "Job Ref" Then
            ProjectHeadBindingSource.Filter = ("ProjectRefNo Like '%" + (EscapeFilterText(SearchText2.Text) + "%'"))
        End If

        If ItemSearchModeComboBox.Text = "WIP Number" Then
            ProjectHeadBindingSource.Filter = ("ProjVcNo Like '%" + (EscapeFilterText(SearchText2.Text) + "%'"))
        End If
    End Sub

    Private Sub SelectBtn_Click(sender As Object, e As EventArgs) Handles SelectBtn.Click
        ' With no current row there is nothing to hand back, and the cell reads below would fail.
        If ProjectHeadDataGridView.CurrentRow Is Nothing Then Exit Sub

        ' Me.Close does not leave the sub, so every check still runs and each visible form
        ' receives the value.
        If MainTransaction2.Visible Then
                MainTransaction2.ProjectRefLbl.Text = ProjectHeadDataGridView.CurrentRow.Cells(0).Value
                Me.Close()
        End If


        If RecPayFrm.Visible Then
                RecPayFrm.ProjectRefLbl.Text = ProjectHeadDataGridView.CurrentRow.Cells(0).Value
                Me.Close()
        End If


        If RecPayPartyFrm.Visible Then
                RecPayPartyFrm.ProjectRefLbl.Text = ProjectHeadDataGridView.CurrentRow.Cells(0).Value
                Me.Close()
        End If

        If Journalfrm3.Visible Then
                Journalfrm3.ProjectRefLbl.Text = ProjectHeadDataGridView.CurrentRow.Cells(0).Value
                Me.Close()
        End If

  End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        NewProject.MdiParent = MdiMainFrm
        NewProject.Show()
    End Sub

    ''' <summary>
    ''' "0" is written in place of a project reference, following the same visibility checks as
    ''' SelectBtn.
    ''' </summary>
    Private Sub NoWipBtn_Click(sender As Object, e As EventArgs) Handles NoWipBtn.Click
        If MainTransaction2.Visible Then
            MainTransaction2.ProjectRefLbl.Text = "0"
            Me.Close()
        End If


        If RecPayFrm.Visible Then
            RecPayFrm.ProjectRefLbl.Text = "0"
            Me.Close()
        End If


        If RecPayPartyFrm.Visible Then
            RecPayPartyFrm.ProjectRefLbl.Text = "0"
            Me.Close()
        End If

        If Journalfrm3.Visible Then
            Journalfrm3.ProjectRefLbl.Text = "0"
            Me.Close()
        End If

    End Sub
End Class
End Namespace
