' Lets the user move the form by dragging Panel3, and on load points every table adapter and the
' shared connection at the string held in Form1's DTConText, fills the dataset tables, lists
' report templates and copies the branch choice from MdiMainFrm. MouseDown records the cursor's
' offset from the form's corner and sets the drag flag, MouseMove repositions the form by that
' offset while the flag is set, and MouseUp clears it.
Imports System.Data.OleDb
Imports System.IO
Imports Microsoft.Reporting.WinForms
Imports Microsoft.Win32
Partial Public Class TrialBalanceFrm
    Inherits System.Windows.Forms.Form

    Private Sub Panel2_MouseMove(sender As Object, e As MouseEventArgs) Handles Panel3.MouseMove
        If drag = True Then
            ' The saved offset keeps the grab point under the cursor: with Left 100 and a press at
            ' screen X 130, mousex is 30, so moving to X 200 puts Left at 170.
            Me.Top = Cursor.Position.Y - mousey
            Me.Left = Cursor.Position.X - mousex

        End If
    End Sub

    Private Sub Panel2_MouseDown(sender As Object, e As MouseEventArgs) Handles Panel3.MouseDown
        drag = True
        mousex = Cursor.Position.X - Me.Left
        mousey = Cursor.Position.Y - Me.Top
    End Sub

    Private Sub Panel2_MouseUp(sender As Object, e As MouseEventArgs) Handles Panel3.MouseUp
        drag = False
        Me.Refresh()
    End Sub

    Private Sub TrialBalanceFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' This writes the current user's Windows short date pattern, so it affects every program
        ' that reads that setting, not only this form.
        Registry.SetValue("HKEY_CURRENT_USER\Control Panel\International", "sShortDate", "dd/MM/yyyy")
        ' Each adapter gets its connection string before the Fill calls below, which connect with
        ' it.
        LedgerHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        BranchHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        LedgerMainTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        AccTBtblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        ReportTittleTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        CompanyTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.ReportTittleTableAdapter.Fill(Me.DordaFenDBDataSet.ReportTittle)
        Me.CompanyTBLTableAdapter.Fill(Me.DordaFenDBDataSet.CompanyTBL)
        Me.AccTBtblTableAdapter.Fill(Me.DordaFenDBDataSet.AccTBtbl)
        Me.BranchHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.BranchHeadTbl)
        Me.LedgerMainTBLTableAdapter.Fill(Me.DordaFenDBDataSet.LedgerMainTBL)
        Me.LedgerHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.LedgerHeadTbl)
        If MdiMainFrm.branchlbl.Enabled Then
            BranchCombo.Enabled = True
        Else
            BranchCombo.Enabled = False
        End If

        ' If the templates folder is missing or unreadable, GetFiles raises an error and control
        ' jumps to L0, leaving the combo empty while the connection setup still runs.
        On Error GoTo L0
        TemplateCmb.Items.Clear()
        ' This path is taken from the executable's folder, not the process working directory.
        Dim strPath As String = System.Windows.Forms.Application.StartupPath & "\Templates\Reports\AccountsReport"

        For Each fi As String In Directory.GetFiles(strPath)
            ' Items show bare file names, without folder or extension.
            TemplateCmb.Items.Add(Path.GetFileNameWithoutExtension(fi))
        Next
L0:
        con.ConnectionString = Form1.DTConText.Text & ";Persist Security Info=True"
        ' Both branches end with con open on the newly assigned string.
        If con.State = ConnectionState.Open Then
            con.Close()
            con.Open()
        Else
            con.Open()
        End If
        ' The combo's enabled state follows branchlbl again here, repeating the check made above.
        BranchCombo.Text = MdiMainFrm.branchlbl.Text
        If MdiMainFrm.branchlbl.Enabled = False Then

            Me.BranchCombo.Enabled = False
        Else
            Me.BranchCombo.Enabled = True
        End If


    End Sub

    Private Sub LedgerHeadTblBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles LedgerHeadTblBindingNavigatorSaveItem.Click
        ' Validate and EndEdit commit the edit in progress so UpdateAll, which saves pending
        ' changes for the whole dataset, includes it.
        Me.Validate()
        Me.LedgerHeadTblBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs)

    End Sub


    Private Sub TrialBalanceFrm_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        'Fixing the Ratio for the toll_Panel
        RectangleShape2.Width = Me.Width
        ' The shape is resized to the form each time it is activated, so it matches the current
        ' size.
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Close()
    End Sub
End Class
