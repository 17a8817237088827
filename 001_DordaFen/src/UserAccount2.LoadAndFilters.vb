' Lets an administrator edit user accounts and their permission rows on a borderless form that is
' dragged by Panel2. On load, every table adapter takes its connection string from Form1's
' DTConText box and fills its DordaFenDBDataSet table. Choosing a user row together with a
' category in ListBox1 filters one of four permission binding sources by that user's name and
' permission type, and switches to the matching tab. The save button ends pending edits on every
' binding source and then writes all changed tables in one UpdateAll call. The drag handlers share
' the drag, mousex and mousey fields, and mouse down must run first to set the offset.
Imports System.Data.OleDb

Partial Public Class UserAccount2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Keeps the offset recorded at mouse down fixed while the cursor moves. For example, a cursor
    ''' at (500,300) over a form at Left 400, Top 250 gives mousex 100 and mousey 50, so moving the
    ''' cursor to (520,310) puts the form at Left 420, Top 260.
    ''' </summary>
    Private Sub Panel2_MouseMove(sender As Object, e As MouseEventArgs) Handles Panel2.MouseMove
        If drag Then
            Me.Top = Cursor.Position.Y - mousey
            Me.Left = Cursor.Position.X - mousex
        End If
    End Sub

    ''' <summary>
    ''' Both the cursor and the form position are in screen coordinates, so the stored offset stays
    ''' valid while the form moves under the cursor. e.Location would be relative to Panel2, which
    ''' moves with the form.
    ''' </summary>
    Private Sub Panel2_MouseDown(sender As Object, e As MouseEventArgs) Handles Panel2.MouseDown
        drag = True
        mousex = Cursor.Position.X - Me.Left
        mousey = Cursor.Position.Y - Me.Top
    End Sub

    Private Sub Panel2_MouseUp(sender As Object, e As MouseEventArgs) Handles Panel2.MouseUp
        ' Clearing the flag makes later MouseMove events leave the form where it is, and Refresh
        ' repaints it at its final position.
        drag = False
        Me.Refresh()
    End Sub

    Private Sub UserAcc2BindingNavigatorSaveItem_Click(sender As System.Object, e As System.EventArgs) Handles UserAcc2BindingNavigatorSaveItem.Click
        ' Validate commits the value still being typed in the focused control. Each EndEdit then
        ' pushes that source's pending row into the dataset, so a source missing from this list
        ' would keep its current edit out of the save.
        Me.Validate()
        Me.UserAcc2BindingSource.EndEdit()
        Me.UsrPrmissBindingSource.EndEdit()
        Me.UsrPrmissBindingSource1.EndEdit()
        Me.UsrPrmissBindingSource2.EndEdit()
        Me.UsrPrmissBindingSource3.EndEdit()
        ' UpdateAll sends every changed table in DordaFenDBDataSet through its own adapter.
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub

    Private Sub UserAccount2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Mono's check box cells show and store the permission columns' Allow/Block through MonoGrid.
        For Each grid In {UsrPrmissDataGridView, DataGridView1, DataGridView2, DataGridView3} : MapCheckBoxValues(grid) : Next
        ' Mono's grid maps its columns to the list's fields only when it is bound: the rebuilt form's
        ' voucher list was bound before its source was initialised, so it is bound again.
        VoucherNamesTBLDataGridView.DataSource = Nothing
        VoucherNamesTBLDataGridView.DataSource = VoucherNamesTBLBindingSource
        ' Each adapter receives the shared connection string before its Fill, because Fill opens
        ' that adapter's connection.
        Me.VoucherNamesTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text

        Me.VoucherNamesTBLTableAdapter.Fill(Me.DordaFenDBDataSet.VoucherNamesTBL)
        Me.UsrPrmissTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.UserAcc2TableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.BranchHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.BranchHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.BranchHeadTbl)
        Me.UsrPrmissTableAdapter.Fill(Me.DordaFenDBDataSet.UsrPrmiss)
        Me.UserAcc2TableAdapter.Fill(Me.DordaFenDBDataSet.UserAcc2)
        ' The groups feed the group grids and the group combo boxes of the 002 layout.
        Me.UserGroup_TBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.UserGroup_TBLTableAdapter.Fill(Me.DordaFenDBDataSet.UserGroup_TBL)
        ' Setting index 0 requires ListBox1 to hold at least one item. The filter below reads
        ' CurrentRow, so at least one user row must be loaded, otherwise CurrentRow is Nothing and
        ' the Cells call throws.
        ListBox1.SelectedIndex = 0
        If ListBox1.Text = "Voucher Permissions" Then
            Me.TabControl1.SelectedIndex = 0
            ' The apostrophe in a name is doubled so that it cannot end the literal. For example,
            ' O'Neil produces the filter PerUserName = 'O''Neil'and PerType ='Vouchers'.
            UsrPrmissBindingSource.Filter = "PerUserName = '" & Replace(UserAcc2DataGridView.CurrentRow.Cells(0).Value & "", "'", "''") & "'" & "and PerType ='" & "Vouchers" & "'"

        End If

    End Sub


    Private Sub UserAcc2DataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles UserAcc2DataGridView.CellContentClick
    End Sub

    ''' <summary>
    ''' Each category maps to one tab and one binding source. Vouchers use the Vouchers page with
    ''' UsrPrmissBindingSource, and Journal the Journals page with source 1. Head uses the Heads page
    ''' with source 3, and every other category shares the DashBoard page and source 2. The list texts must match these literals
    ''' exactly. Any other text leaves the tab and filters as they were.
    ''' </summary>
    Private Sub UserAcc2DataGridView_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles UserAcc2DataGridView.CellEnter
        ' This runs on every cell entry, so moving to another user re-filters with that user's
        ' name from column 0. The blocks are tested one after another, and since the list text
        ' equals at most one literal, at most one filter changes. Filters on the other sources
        ' keep the values from earlier choices.
        If ListBox1.Text = "Voucher Permissions" Then
            Me.TabControl1.SelectedTab = Me.TabPage1
            UsrPrmissBindingSource.Filter = "PerUserName = '" & Replace(UserAcc2DataGridView.CurrentRow.Cells(0).Value & "", "'", "''") & "'" & "and PerType ='" & "Vouchers" & "'"

        End If
        If ListBox1.Text = "Journal Permissions" Then
            Me.TabControl1.SelectedTab = Me.TabPage3
            UsrPrmissBindingSource1.Filter = "PerUserName = '" & Replace(UserAcc2DataGridView.CurrentRow.Cells(0).Value & "", "'", "''") & "'" & "and PerType ='" & "Journal" & "'"

        End If
        If ListBox1.Text = "DashBoard Permissions" Then
            Me.TabControl1.SelectedTab = Me.TabPage4
            UsrPrmissBindingSource2.Filter = "PerUserName = '" & Replace(UserAcc2DataGridView.CurrentRow.Cells(0).Value & "", "'", "''") & "'" & "and PerType ='" & "DashBoard" & "'"

        End If
        If ListBox1.Text = "Other Permissions" Then
            ' Several categories reuse UsrPrmissBindingSource2, so each choice replaces the
            ' previous PerType filter on that shared source.
            Me.TabControl1.SelectedTab = Me.TabPage4
            UsrPrmissBindingSource2.Filter = "PerUserName = '" & Replace(UserAcc2DataGridView.CurrentRow.Cells(0).Value & "", "'", "''") & "'" & "and PerType ='" & "Other Permissions" & "'"

        End If
        If ListBox1.Text = "Report Permissions" Then
            Me.TabControl1.SelectedTab = Me.TabPage4
            UsrPrmissBindingSource2.Filter = "PerUserName = '" & Replace(UserAcc2DataGridView.CurrentRow.Cells(0).Value & "", "'", "''") & "'" & "and PerType ='" & "Reports" & "'"

        End If
        If ListBox1.Text = "Analysis Permissions" Then
            Me.TabControl1.SelectedTab = Me.TabPage4
            UsrPrmissBindingSource2.Filter = "PerUserName = '" & Replace(UserAcc2DataGridView.CurrentRow.Cells(0).Value & "", "'", "''") & "'" & "and PerType ='" & "Analysis" & "'"

        End If
        If ListBox1.Text = "Tax Report Permissions" Then
            Me.TabControl1.SelectedTab = Me.TabPage4
            UsrPrmissBindingSource2.Filter = "PerUserName = '" & Replace(UserAcc2DataGridView.CurrentRow.Cells(0).Value & "", "'", "''") & "'" & "and PerType ='" & "Tax Report" & "'"

        End If
        If ListBox1.Text = "Accounts Report Permissions" Then
            Me.TabControl1.SelectedTab = Me.TabPage4
            UsrPrmissBindingSource2.Filter = "PerUserName = '" & Replace(UserAcc2DataGridView.CurrentRow.Cells(0).Value & "", "'", "''") & "'" & "and PerType ='" & "Accounts" & "'"

        End If
        If ListBox1.Text = "Tools Permissions" Then
            Me.TabControl1.SelectedTab = Me.TabPage4
            UsrPrmissBindingSource2.Filter = "PerUserName = '" & Replace(UserAcc2DataGridView.CurrentRow.Cells(0).Value & "", "'", "''") & "'" & "and PerType ='" & "Tools" & "'"

        End If
        If ListBox1.Text = "Apps Permissions" Then
            Me.TabControl1.SelectedTab = Me.TabPage4
            UsrPrmissBindingSource2.Filter = "PerUserName = '" & Replace(UserAcc2DataGridView.CurrentRow.Cells(0).Value & "", "'", "''") & "'" & "and PerType ='" & "Apps" & "'"

        End If
        If ListBox1.Text = "Head Permissions" Then
            ' Head permissions use their own source and page, so their filter stays independent of
            ' the DashBoard page's source.
            Me.TabControl1.SelectedTab = Me.TabPage6
            UsrPrmissBindingSource3.Filter = "PerUserName = '" & Replace(UserAcc2DataGridView.CurrentRow.Cells(0).Value & "", "'", "''") & "'" & "and PerType ='" & "Head Permissions" & "'"

        End If
        If ListBox1.Text = "Project Management Permissions" Then
            Me.TabControl1.SelectedTab = Me.TabPage4
            UsrPrmissBindingSource2.Filter = "PerUserName = '" & Replace(UserAcc2DataGridView.CurrentRow.Cells(0).Value & "", "'", "''") & "'" & "and PerType ='" & "Project Management" & "'"

        End If
        If ListBox1.Text = "Net Profit Analysis" Then
            Me.TabControl1.SelectedTab = Me.TabPage4
            UsrPrmissBindingSource2.Filter = "PerUserName = '" & Replace(UserAcc2DataGridView.CurrentRow.Cells(0).Value & "", "'", "''") & "'" & "and PerType ='" & "Net Profit Analysis" & "'"

        End If
        If ListBox1.Text = "Supervisory Permissions" Then
            Me.TabControl1.SelectedTab = Me.TabPage4
            UsrPrmissBindingSource2.Filter = "PerUserName = '" & Replace(UserAcc2DataGridView.CurrentRow.Cells(0).Value & "", "'", "''") & "'" & "and PerType ='" & "Supervisory Permissions" & "'"

        End If

    End Sub

    Private Sub SaveBtn_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub UserAccount2_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' RectangleShape2 is stretched to cover the whole form each time the form is activated, so
        ' it matches the form's current size.
        Me.RectangleShape2.Width = Me.Width
        Me.RectangleShape2.Height = Me.Height
        Me.RectangleShape2.Left = 0
        Me.RectangleShape2.Top = 0
    End Sub
End Class
