' Sets up a final-accounts report form: it loads the branch, account, report-title and company
' tables through the connection string held in Form1's text box, fills a template list from a
' folder, opens the shared connection, and copies branch, stock valuation mode and financial-year
' dates from MdiMainFrm. The three Panel3 mouse handlers share drag, mousex and mousey so the user
' can drag the window; MouseDown must record the offset before MouseMove uses it.
Imports System.Data.OleDb
Imports Microsoft.Win32

Partial Public Class FinalAccountsFrm
    Inherits System.Windows.Forms.Form

    Private Sub Panel2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel3.MouseMove
        If (drag) Then
            ' The grabbed point stays under the cursor: with the cursor at X 500 and mousex 40,
            ' Left becomes 460.
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub Panel2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel3.MouseDown
        drag = True
        ' The offset is taken from the cursor to the form's corner, not within the panel.
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub

    Private Sub Panel2_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel3.MouseUp
        drag = False
        Me.Refresh()
    End Sub

    Private Sub TrialBalanceFrm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' This writes the current user's regional short-date format, so it applies to every
        ' program for that user, not just this form.
        Registry.SetValue("HKEY_CURRENT_USER\Control Panel\International", "sShortDate", "dd/MM/yyyy")
        ' Each adapter is pointed at Form1's connection string before its Fill, so all tables come
        ' from the same database.
        Me.BranchHeadTblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.BranchHeadTblTableAdapter.Fill(Me.DordaFenDBDataSet.BranchHeadTbl)
        ' The combo is bound here, once the form has its binding context: on Mono a combo bound in
        ' InitializeComponent before it has one never lists the branches.
        BranchCombo.DisplayMember = "BranchName"
        BranchCombo.DataSource = BranchHeadTblBindingSource
        Me.AccTBtblTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.AccTBtblTableAdapter.Fill(Me.DordaFenDBDataSet.AccTBtbl)
        Me.ReportTittleTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.ReportTittleTableAdapter.Fill(Me.DordaFenDBDataSet.ReportTittle)
        Me.CompanyTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        Me.CompanyTBLTableAdapter.Fill(Me.DordaFenDBDataSet.CompanyTBL)

        If MdiMainFrm.branchlbl.Enabled = True Then
            Me.BranchCombo.Enabled = True
        Else
            Me.BranchCombo.Enabled = False
        End If


        ' If the templates folder is missing or unreadable, control jumps to L0 with the list
        ' empty or partly filled, and loading goes on.
        On Error GoTo L0
        Call TemplateCmb.Items.Clear()
        Dim appFolder As String
        ' The path is relative to the current directory; names are listed without extensions.
        appFolder = Environment.CurrentDirectory & "\Templates\Reports\AccountsReport"
        For Each foundedFile As String In IO.Directory.GetFiles(appFolder)
            Me.TemplateCmb.Items.Add(IO.Path.GetFileNameWithoutExtension(foundedFile))
        Next
L0:

        con.ConnectionString = Form1.DTConText.Text + ";Persist Security Info=True"
        ' Opening an already open connection would throw, so it is closed first.
        If con.State = ConnectionState.Open Then con.Close()
        con.Open()

        Me.BranchCombo.Text = MdiMainFrm.branchlbl.Text
        If MdiMainFrm.branchlbl.Enabled = False Then
            Me.BranchCombo.Enabled = False
        Else
            Me.BranchCombo.Enabled = True
        End If

        ' Only these two exact values are copied; any other leaves the combo unchanged.
        If MdiMainFrm.ComStockCalculationModeTextBox.Text = "By Vouchers Value" Then
            stockvaluationcmb.Text = "By Vouchers Value"
        End If
        If MdiMainFrm.ComStockCalculationModeTextBox.Text = "By Item Cost" Then
            stockvaluationcmb.Text = "By Item Cost"
        End If
        ' The report period defaults to the whole financial year.
        StartDate.Value = MdiMainFrm.ComFinancialYearStartDateTimePicker.Value
        EndDate.Value = MdiMainFrm.ComFinancialYearEndDateTimePicker.Value
    End Sub

    Private Sub LedgerHeadTblBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LedgerHeadTblBindingNavigatorSaveItem.Click
        ' Pending edits are committed before UpdateAll writes every changed table in the dataset.
        Me.Validate()
        Me.LedgerHeadTblBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)
    End Sub

    Private Sub TrialBalanceFrm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Resized on each activation so the shape covers the whole form.
        RectangleShape2.Width = Me.Width
        RectangleShape2.Height = Me.Height
        RectangleShape2.Left = 0
        RectangleShape2.Top = 0
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
