' Prepares the menu form on load and switches its content panels. Loading points the
' voucher-settings adapter at the connection string held on Form1, fills the settings, and filters
' them to the branch shown on the main MDI form. It then opens the sales voucher screen maximized
' and hides the main form. Each button handler hides the other panels and toggles its own, so
' after any of these clicks exactly one panel is visible.
Imports Microsoft.Win32

Partial Public Class MenueFrm
    Inherits System.Windows.Forms.Form

    Private Sub MenueFrm_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' The connection string must be set before the Fill call below, or the adapter queries
        ' with its previous connection.
        VoucherSettingTBLTableAdapter.Connection.ConnectionString = Form1.DTConText.Text
        VoucherSettingTBLTableAdapter.Fill(DordaFenDBDataSet.VoucherSettingTBL)
        ' Single quotes are doubled so a branch such as O'Neil gives the valid filter
        ' VoucherBranch = 'O''Neil' instead of breaking the expression.
        VoucherSettingTBLBindingSource.Filter = "VoucherBranch = '" & MdiMainFrm.branchlbl.Text.Replace("'", "''") & "'"
        ' This writes the short date format for the whole Windows user account, not just this
        ' form.
        Registry.SetValue("HKEY_CURRENT_USER\Control Panel\International", "sShortDate", "dd/MM/yyyy")
        LogoPnl.Dock = DockStyle.Fill

        ' The grid is shown only when SearchText2 already holds text.
        If SearchText2.Text = "" Then
            VoucherSettingTBLDataGridView.Visible = False
        Else
            VoucherSettingTBLDataGridView.Visible = True
        End If

        ' The comparison is exact and case-sensitive, so "enable" leaves the button hidden.
        If MdiMainFrm.CompNHRATextBox.Text = "Enable" Then
            nhrabtn.Visible = True

        Else
            nhrabtn.Visible = False
        End If
        ' If a voucher screen is already open, the user only gets a message and the main form
        ' stays visible.
        If MainTransaction2.Visible = True Then
            MsgBox("Please Close The Opened Voucher.")
        Else

            Me.Cursor = Cursors.WaitCursor
            MainTransaction2.WindowState = FormWindowState.Maximized
            MainTransaction2.Show()
            MainTransaction2.TittleHead.Text = "Sales"
            SalesSubMenue.Visible = False
            Me.Cursor = Cursors.Default
            MdiMainFrm.Hide()

        End If

    End Sub

    Private Sub MenueFrm_Activated(sender As System.Object, e As System.EventArgs) Handles Me.Activated
        ' Pushing the form back on every activation keeps it from covering the voucher screen.
        Me.SendToBack()
    End Sub

    Private Sub CohBtn_Click(sender As System.Object, e As System.EventArgs)

    End Sub

    Private Sub COBbtn_Click(sender As System.Object, e As System.EventArgs)

    End Sub

    Private Sub DeleteBtn_Click(sender As System.Object, e As System.EventArgs) Handles DeleteBtn.Click
        HeadPnl.Visible = False
        ReportPnl.Visible = False
        AnalysisPnl.Visible = False
        LogoPnl.Visible = False
        SettingPnl.Visible = False
        LedgerPanel.Visible = False
        ' A second click on the same button closes the panel and shows the logo panel again.
        If TransactionPNL.Visible = True Then
            TransactionPNL.Visible = False
            LogoPnl.Visible = True

        Else
            TransactionPNL.Visible = True
            TransactionPNL.Dock = DockStyle.Fill


        End If

    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click

        TransactionPNL.Visible = False
        ReportPnl.Visible = False
        AnalysisPnl.Visible = False
        LogoPnl.Visible = False
        SettingPnl.Visible = False
        LedgerPanel.Visible = False

        If HeadPnl.Visible = True Then
            HeadPnl.Visible = False
            LogoPnl.Visible = True

        Else
            HeadPnl.Visible = True
            HeadPnl.Dock = DockStyle.Fill

        End If
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        TransactionPNL.Visible = False
        HeadPnl.Visible = False
        AnalysisPnl.Visible = False
        LogoPnl.Visible = False
        SettingPnl.Visible = False
        LedgerPanel.Visible = False


        If ReportPnl.Visible = True Then
            ReportPnl.Visible = False
            LogoPnl.Visible = True
        Else
            ReportPnl.Visible = True
            ReportPnl.Dock = DockStyle.Fill

        End If
    End Sub

    Private Sub AnalysisBtn_Click(sender As System.Object, e As System.EventArgs) Handles AnalysisBtn.Click
        TransactionPNL.Visible = False
        HeadPnl.Visible = False
        ReportPnl.Visible = False
        LogoPnl.Visible = False
        SettingPnl.Visible = False
        LedgerPanel.Visible = False


        If AnalysisPnl.Visible = True Then
            AnalysisPnl.Visible = False
            LogoPnl.Visible = True
        Else
            AnalysisPnl.Visible = True
            AnalysisPnl.Dock = DockStyle.Fill

        End If
    End Sub

End Class
