' Drives the menu form's navigation. Clicking a menu panel's background hides the menu panels and
' brings back LogoPnl, and Button4 toggles the settings panel. Each voucher button opens a shared
' voucher window: most reuse the one MainTransaction2 window and set its TittleHead text after
' Show, while Contra and Journal reuse Journalfrm3 the same way. Each opener refuses to act while
' its window is visible, so a second voucher cannot be started in that window while one is
' showing. For MainTransaction2, the layout follows MdiMainFrm.Uinterface.Text, which picks either
' a sized MDI child or a maximized window.
Partial Public Class MenueFrm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Button4 first hides every other menu panel, so the toggle below only chooses between
    ''' settings and the logo. Starting with settings hidden, one click shows SettingPnl filling the
    ''' form and leaves LogoPnl hidden. A second click hides settings and restores LogoPnl.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click

        TransactionPNL.Visible = False
        HeadPnl.Visible = False
        ReportPnl.Visible = False
        LogoPnl.Visible = False
        AnalysisPnl.Visible = False
        LedgerPanel.Visible = False

        ' The lines above never touch SettingPnl, so its visibility from the previous click is
        ' what decides this branch.
        If SettingPnl.Visible = True Then
            SettingPnl.Visible = False
            LogoPnl.Visible = True
        Else
            SettingPnl.Visible = True
            ' With Fill docking, the settings panel takes all the client area that other docked
            ' controls leave free.
            SettingPnl.Dock = DockStyle.Fill
        End If
    End Sub
    Private Sub TransactionPNL_Paint(sender As Object, e As PaintEventArgs) Handles TransactionPNL.Paint

    End Sub
    ''' <summary>
    ''' A click on the panel's own surface, not on a child control, closes the transaction menu and
    ''' returns to the logo. Unlike the other panel click handlers, this one also hides the sales,
    ''' purchase and opening sub-menus, so none of them stays open over the logo.
    ''' </summary>
    Private Sub TransactionPNL_Click(sender As Object, e As EventArgs) Handles TransactionPNL.Click
        TransactionPNL.Visible = False
        HeadPnl.Visible = False
        ReportPnl.Visible = False
        AnalysisPnl.Visible = False
        SettingPnl.Visible = False
        LogoPnl.Visible = True
        SalesSubMenue.Visible = False
        PurchaseSubMenue.Visible = False
        OpeningSubMenue.Visible = False
        LedgerPanel.Visible = False
    End Sub
    Private Sub HeadPnl_Paint(sender As Object, e As PaintEventArgs) Handles HeadPnl.Paint

    End Sub
    ''' <summary>
    ''' Performs the same reset as the other panel click handlers: every menu panel is hidden and
    ''' LogoPnl is shown, so a background click works as a close action for this menu.
    ''' </summary>
    Private Sub HeadPnl_Click(sender As Object, e As EventArgs) Handles HeadPnl.Click
        TransactionPNL.Visible = False
        HeadPnl.Visible = False
        ReportPnl.Visible = False
        AnalysisPnl.Visible = False
        SettingPnl.Visible = False
        LogoPnl.Visible = True
        LedgerPanel.Visible = False
    End Sub
    Private Sub ReportPnl_Paint(sender As Object, e As PaintEventArgs) Handles ReportPnl.Paint

    End Sub
    ''' <summary>
    ''' A background click on the report menu resets to the logo. Sub-menus are not touched here.
    ''' </summary>
    Private Sub ReportPnl_Click(sender As Object, e As EventArgs) Handles ReportPnl.Click
        TransactionPNL.Visible = False
        HeadPnl.Visible = False
        ReportPnl.Visible = False
        AnalysisPnl.Visible = False
        SettingPnl.Visible = False
        LogoPnl.Visible = True
        LedgerPanel.Visible = False
    End Sub
    Private Sub SettingPnl_Paint(sender As Object, e As PaintEventArgs) Handles SettingPnl.Paint

    End Sub
    ''' <summary>
    ''' Clicking the settings panel's surface hides it too, which gives a second way to leave
    ''' settings besides Button4. LogoPnl comes back just as in Button4's closing branch.
    ''' </summary>
    Private Sub SettingPnl_Click(sender As Object, e As EventArgs) Handles SettingPnl.Click
        TransactionPNL.Visible = False
        HeadPnl.Visible = False
        ReportPnl.Visible = False
        AnalysisPnl.Visible = False
        SettingPnl.Visible = False
        LogoPnl.Visible = True
        LedgerPanel.Visible = False
    End Sub
    Private Sub AnalysisPnl_Paint(sender As Object, e As PaintEventArgs) Handles AnalysisPnl.Paint

    End Sub
    ''' <summary>
    ''' Besides the shared reset, this handler also hides nhraframe, which the other panel handlers
    ''' leave alone.
    ''' </summary>
    Private Sub AnalysisPnl_Click(sender As Object, e As EventArgs) Handles AnalysisPnl.Click
        TransactionPNL.Visible = False
        HeadPnl.Visible = False
        ReportPnl.Visible = False
        AnalysisPnl.Visible = False
        SettingPnl.Visible = False
        LogoPnl.Visible = True
        LedgerPanel.Visible = False
        nhraframe.Visible = False
    End Sub
    Private Sub LogoPnl_Paint(sender As Object, e As PaintEventArgs) Handles LogoPnl.Paint
    End Sub
    ''' <summary>
    ''' Clicking the logo hides CohPnl, dashpnl, Panel1 and Panel2, but leaves LogoPnl and the menu
    ''' panels as they are.
    ''' </summary>
    Private Sub LogoPnl_Click(sender As Object, e As EventArgs) Handles LogoPnl.Click
        CohPnl.Visible = False
        dashpnl.Visible = False
        Panel1.Visible = False
        Panel2.Visible = False
    End Sub
    ''' <summary>
    ''' Opens the shared voucher window as a sales voucher. The Visible test refuses a new open
    ''' while any voucher is showing in MainTransaction2, because every voucher button below reuses
    ''' that one window. Those handlers differ mainly in the text they write to TittleHead.
    ''' </summary>
    Private Sub SalesBtn_Click(sender As Object, e As EventArgs) Handles SalesBtn.Click
        If MainTransaction2.Visible = True Then
            MsgBox("Please Close The Opened Voucher.")
        Else
            ' Uinterface.Text selects the layout. When it equals "DordaFen ERP" or is empty, the
            ' voucher is docked as an MDI child with a margin. Any other text opens it maximized.
            ' Or evaluates both comparisons, and both are plain string tests.
            If MdiMainFrm.Uinterface.Text = "DordaFen ERP" Or MdiMainFrm.Uinterface.Text = "" Then
                ' This sets the menu form's own cursor. It shows as busy while the child window is
                ' attached and displayed, and is restored after the title is written.
                Cursor = Cursors.WaitCursor
                MainTransaction2.MdiParent = MdiMainFrm
                ' The size is derived from the MDI frame. With a 1366 by 768 frame, the voucher
                ' gets 1366 - 75 = 1291 pixels wide and 768 - 125 = 643 pixels high.
                MainTransaction2.Width = MdiMainFrm.Width - 75
                MainTransaction2.Height = MdiMainFrm.Height - 125
                ' StartPosition takes effect when the window is shown, so it is assigned before
                ' Show.
                MainTransaction2.StartPosition = FormStartPosition.CenterScreen
                MainTransaction2.Show()
                ' The title is written after Show. Anything MainTransaction2 does in its Load
                ' event therefore sees the text TittleHead held before this assignment, not Sales.
                MainTransaction2.TittleHead.Text = "Sales"
                ' Sales hides SalesSubMenue in both branches, so the sales sub-menu closes once
                ' the voucher is open.
                SalesSubMenue.Visible = False
                Cursor = Cursors.Default
            Else
                Cursor = Cursors.WaitCursor
                ' This branch does not assign MdiParent and skips the size lines. The maximized
                ' state sets the window's size instead, and it is applied before Show so the
                ' window appears at full size straight away.
                MainTransaction2.WindowState = FormWindowState.Maximized
                MainTransaction2.Show()
                MainTransaction2.TittleHead.Text = "Sales"
                SalesSubMenue.Visible = False
                Cursor = Cursors.Default
            End If
        End If
    End Sub
    ''' <summary>
    ''' Follows the same open-or-refuse flow as SalesBtn_Click, with the window labelled Purchase.
    ''' </summary>
    Private Sub PurchaseBtn_Click(sender As Object, e As EventArgs) Handles PurchaseBtn.Click
        If MainTransaction2.Visible = True Then
            MsgBox("Please Close The Opened Voucher.")
        Else
            If MdiMainFrm.Uinterface.Text = "DordaFen ERP" Or MdiMainFrm.Uinterface.Text = "" Then
                Cursor = Cursors.WaitCursor
                MainTransaction2.MdiParent = MdiMainFrm
                MainTransaction2.Width = MdiMainFrm.Width - 75
                MainTransaction2.Height = MdiMainFrm.Height - 125
                MainTransaction2.StartPosition = FormStartPosition.CenterScreen
                MainTransaction2.Show()
                MainTransaction2.TittleHead.Text = "Purchase"
                Cursor = Cursors.Default
            Else
                Cursor = Cursors.WaitCursor
                MainTransaction2.WindowState = FormWindowState.Maximized
                MainTransaction2.Show()
                MainTransaction2.TittleHead.Text = "Purchase"
                SalesSubMenue.Visible = False
                Cursor = Cursors.Default
            End If
        End If
    End Sub
    ''' <summary>
    ''' Show receives the pointer's screen coordinates from MousePosition, so the menu pops up where
    ''' the click happened rather than at a fixed spot on the form.
    ''' </summary>
    Private Sub ReciptBtn_Click(sender As Object, e As EventArgs) Handles ReciptBtn.Click
        PaymentMenu.Show(MousePosition.X, MousePosition.Y)
    End Sub
    ''' <summary>
    ''' Pops up ReceiptMenu at the pointer in the same way.
    ''' </summary>
    Private Sub PaymentBtn_Click(sender As Object, e As EventArgs) Handles PaymentBtn.Click
        ReceiptMenu.Show(MousePosition.X, MousePosition.Y)
    End Sub
    ''' <summary>
    ''' Contra and Journal share Journalfrm3, so the Visible guard blocks opening either one while
    ''' the other is showing. This window gets no size or start position, and unlike the
    ''' MainTransaction2 vouchers it has no layout choice based on Uinterface.Text.
    ''' </summary>
    Private Sub ContraBtn_Click(sender As Object, e As EventArgs) Handles ContraBtn.Click
        If Journalfrm3.Visible = True Then
            MsgBox("Please Close The Opened Voucher.")
        Else
            Journalfrm3.MdiParent = MdiMainFrm
            Journalfrm3.Show()
            ' As with the MainTransaction2 vouchers, the title is set after Show, so code that
            ' runs while Journalfrm3 loads sees the earlier title.
            Journalfrm3.TittleHead.Text = "Contra"
        End If
    End Sub
    ''' <summary>
    ''' Identical to ContraBtn_Click except for the Journal title.
    ''' </summary>
    Private Sub JournalBtn_Click(sender As Object, e As EventArgs) Handles JournalBtn.Click
        If Journalfrm3.Visible = True Then
            MsgBox("Please Close The Opened Voucher.")
        Else
            Journalfrm3.MdiParent = MdiMainFrm
            Journalfrm3.Show()
            Journalfrm3.TittleHead.Text = "Journal"
        End If
    End Sub
    ''' <summary>
    ''' Sales Return uses the same window, and the two branches size it as described in
    ''' SalesBtn_Click.
    ''' </summary>
    Private Sub SalesRtnBtn_Click(sender As Object, e As EventArgs) Handles SalesRtnBtn.Click
        If MainTransaction2.Visible = True Then
            MsgBox("Please Close The Opened Voucher.")
        Else
            If MdiMainFrm.Uinterface.Text = "DordaFen ERP" Or MdiMainFrm.Uinterface.Text = "" Then
                Cursor = Cursors.WaitCursor
                MainTransaction2.MdiParent = MdiMainFrm
                MainTransaction2.Width = MdiMainFrm.Width - 75
                MainTransaction2.Height = MdiMainFrm.Height - 125
                MainTransaction2.StartPosition = FormStartPosition.CenterScreen
                MainTransaction2.Show()
                MainTransaction2.TittleHead.Text = "Sales Return"
                Cursor = Cursors.Default
            Else
                Cursor = Cursors.WaitCursor
                MainTransaction2.WindowState = FormWindowState.Maximized
                MainTransaction2.Show()
                MainTransaction2.TittleHead.Text = "Sales Return"
                SalesSubMenue.Visible = False
                Cursor = Cursors.Default
            End If
        End If
    End Sub
    ''' <summary>
    ''' Purchase Return follows the same flow. Only the title text tells it apart from the purchase
    ''' voucher opened above.
    ''' </summary>
    Private Sub PurchaseRtnBtn_Click(sender As Object, e As EventArgs) Handles PurchaseRtnBtn.Click
        If MainTransaction2.Visible = True Then
            MsgBox("Please Close The Opened Voucher.")
        Else
            If MdiMainFrm.Uinterface.Text = "DordaFen ERP" Or MdiMainFrm.Uinterface.Text = "" Then
                Cursor = Cursors.WaitCursor
                MainTransaction2.MdiParent = MdiMainFrm
                MainTransaction2.Width = MdiMainFrm.Width - 75
                MainTransaction2.Height = MdiMainFrm.Height - 125
                MainTransaction2.StartPosition = FormStartPosition.CenterScreen
                MainTransaction2.Show()
                MainTransaction2.TittleHead.Text = "Purchase Return"
                Cursor = Cursors.Default
            Else
                Cursor = Cursors.WaitCursor
                MainTransaction2.WindowState = FormWindowState.Maximized
                MainTransaction2.Show()
                MainTransaction2.TittleHead.Text = "Purchase Return"
                SalesSubMenue.Visible = False
                Cursor = Cursors.Default
            End If
        End If
    End Sub
    ''' <summary>
    ''' Opening Stock follows the shared pattern. Because the guard tests MainTransaction2 rather
    ''' than the title, an open sales voucher also blocks this button.
    ''' </summary>
    Private Sub OpeningStockBtn_Click(sender As Object, e As EventArgs) Handles OpeningStockBtn.Click
        If MainTransaction2.Visible = True Then
            MsgBox("Please Close The Opened Voucher.")
        Else
            If MdiMainFrm.Uinterface.Text = "DordaFen ERP" Or MdiMainFrm.Uinterface.Text = "" Then
                Cursor = Cursors.WaitCursor
                MainTransaction2.MdiParent = MdiMainFrm
                MainTransaction2.Width = MdiMainFrm.Width - 75
                MainTransaction2.Height = MdiMainFrm.Height - 125
                MainTransaction2.StartPosition = FormStartPosition.CenterScreen
                MainTransaction2.Show()
                MainTransaction2.TittleHead.Text = "Opening Stock"
                Cursor = Cursors.Default
            Else
                Cursor = Cursors.WaitCursor
                MainTransaction2.WindowState = FormWindowState.Maximized
                MainTransaction2.Show()
                MainTransaction2.TittleHead.Text = "Opening Stock"
                SalesSubMenue.Visible = False
                Cursor = Cursors.Default
            End If
        End If
    End Sub
    ''' <summary>
    ''' Stock Adjustment OUT and Stock Adjustment IN below share one window and differ only in the
    ''' text written to TittleHead.
    ''' </summary>
    Private Sub StkAdjOutBtn_Click(sender As Object, e As EventArgs) Handles StkAdjOutBtn.Click
        If MainTransaction2.Visible = True Then
            MsgBox("Please Close The Opened Voucher.")
        Else
            If MdiMainFrm.Uinterface.Text = "DordaFen ERP" Or MdiMainFrm.Uinterface.Text = "" Then
                Cursor = Cursors.WaitCursor
                MainTransaction2.MdiParent = MdiMainFrm
                MainTransaction2.Width = MdiMainFrm.Width - 75
                MainTransaction2.Height = MdiMainFrm.Height - 125
                MainTransaction2.StartPosition = FormStartPosition.CenterScreen
                MainTransaction2.Show()
                MainTransaction2.TittleHead.Text = "Stock Adjustment OUT"
                Cursor = Cursors.Default
            Else
                Cursor = Cursors.WaitCursor
                MainTransaction2.WindowState = FormWindowState.Maximized
                MainTransaction2.Show()
                MainTransaction2.TittleHead.Text = "Stock Adjustment OUT"
                SalesSubMenue.Visible = False
                Cursor = Cursors.Default
            End If
        End If
    End Sub
    ''' <summary>
    ''' Uses the same guard and layout choice as Stock Adjustment OUT, with the IN title.
    ''' </summary>
    Private Sub StkAdjInBtn_Click(sender As Object, e As EventArgs) Handles StkAdjInBtn.Click
        If MainTransaction2.Visible = True Then
            MsgBox("Please Close The Opened Voucher.")
        Else
            If MdiMainFrm.Uinterface.Text = "DordaFen ERP" Or MdiMainFrm.Uinterface.Text = "" Then
                Cursor = Cursors.WaitCursor
                MainTransaction2.MdiParent = MdiMainFrm
                MainTransaction2.Width = MdiMainFrm.Width - 75
                MainTransaction2.Height = MdiMainFrm.Height - 125
                MainTransaction2.StartPosition = FormStartPosition.CenterScreen
                MainTransaction2.Show()
                MainTransaction2.TittleHead.Text = "Stock Adjustment IN"
                Cursor = Cursors.Default
            Else
                Cursor = Cursors.WaitCursor
                MainTransaction2.WindowState = FormWindowState.Maximized
                MainTransaction2.Show()
                MainTransaction2.TittleHead.Text = "Stock Adjustment IN"
                SalesSubMenue.Visible = False
                Cursor = Cursors.Default
            End If
        End If
    End Sub
    ''' <summary>
    ''' Job Card keeps the same guard, layout choice and title assignment after Show.
    ''' </summary>
    Private Sub JobCardBtn_Click(sender As Object, e As EventArgs) Handles JobCardBtn.Click
        If MainTransaction2.Visible = True Then
            MsgBox("Please Close The Opened Voucher.")
        Else
            If MdiMainFrm.Uinterface.Text = "DordaFen ERP" Or MdiMainFrm.Uinterface.Text = "" Then
                Cursor = Cursors.WaitCursor
                MainTransaction2.MdiParent = MdiMainFrm
                MainTransaction2.Width = MdiMainFrm.Width - 75
                MainTransaction2.Height = MdiMainFrm.Height - 125
                MainTransaction2.StartPosition = FormStartPosition.CenterScreen
                MainTransaction2.Show()
                MainTransaction2.TittleHead.Text = "Job Card"
                Cursor = Cursors.Default
            Else
                Cursor = Cursors.WaitCursor
                MainTransaction2.WindowState = FormWindowState.Maximized
                MainTransaction2.Show()
                MainTransaction2.TittleHead.Text = "Job Card"
                SalesSubMenue.Visible = False
                Cursor = Cursors.Default
            End If
        End If
    End Sub
    ''' <summary>
    ''' Delivery Note opens the same window. If any voucher is already showing there, only the
    ''' message box appears and nothing else changes.
    ''' </summary>
    Private Sub DeliveryNoteBtn_Click(sender As Object, e As EventArgs) Handles DeliveryNoteBtn.Click
        If MainTransaction2.Visible = True Then
            MsgBox("Please Close The Opened Voucher.")
        Else
            If MdiMainFrm.Uinterface.Text = "DordaFen ERP" Or MdiMainFrm.Uinterface.Text = "" Then
                Cursor = Cursors.WaitCursor
                MainTransaction2.MdiParent = MdiMainFrm
                MainTransaction2.Width = MdiMainFrm.Width - 75
                MainTransaction2.Height = MdiMainFrm.Height - 125
                MainTransaction2.StartPosition = FormStartPosition.CenterScreen
                MainTransaction2.Show()
                MainTransaction2.TittleHead.Text = "Delivery Note"
                Cursor = Cursors.Default
            Else
                Cursor = Cursors.WaitCursor
                MainTransaction2.WindowState = FormWindowState.Maximized
                MainTransaction2.Show()
                MainTransaction2.TittleHead.Text = "Delivery Note"
                SalesSubMenue.Visible = False
                Cursor = Cursors.Default
            End If
        End If
    End Sub
    ''' <summary>
    ''' Receipt Note repeats the pattern. In the MDI branch the window is attached to MdiMainFrm
    ''' before Show, so it opens inside the frame.
    ''' </summary>
    Private Sub ReciptNoteBtn_Click(sender As Object, e As EventArgs) Handles ReciptNoteBtn.Click
        If MainTransaction2.Visible = True Then
            MsgBox("Please Close The Opened Voucher.")
        Else
            If MdiMainFrm.Uinterface.Text = "DordaFen ERP" Or MdiMainFrm.Uinterface.Text = "" Then
                Cursor = Cursors.WaitCursor
                MainTransaction2.MdiParent = MdiMainFrm
                MainTransaction2.Width = MdiMainFrm.Width - 75
                MainTransaction2.Height = MdiMainFrm.Height - 125
                MainTransaction2.StartPosition = FormStartPosition.CenterScreen
                MainTransaction2.Show()
                MainTransaction2.TittleHead.Text = "Receipt Note"
                Cursor = Cursors.Default
            Else
                Cursor = Cursors.WaitCursor
                MainTransaction2.WindowState = FormWindowState.Maximized
                MainTransaction2.Show()
                MainTransaction2.TittleHead.Text = "Receipt Note"
                SalesSubMenue.Visible = False
                Cursor = Cursors.Default
            End If
        End If
    End Sub
    ''' <summary>
    ''' Quotation is the last opener. A new voucher type added in this style needs the Visible
    ''' guard, the branch on Uinterface.Text, and the title assignment after Show.
    ''' </summary>
    Private Sub QuotationBtn_Click(sender As Object, e As EventArgs) Handles QuotationBtn.Click
        If MainTransaction2.Visible = True Then
            MsgBox("Please Close The Opened Voucher.")
        Else
            If MdiMainFrm.Uinterface.Text = "DordaFen ERP" Or MdiMainFrm.Uinterface.Text = "" Then
                Cursor = Cursors.WaitCursor
                MainTransaction2.MdiParent = MdiMainFrm
                MainTransaction2.Width = MdiMainFrm.Width - 75
                MainTransaction2.Height = MdiMainFrm.Height - 125
                MainTransaction2.StartPosition = FormStartPosition.CenterScreen
                MainTransaction2.Show()
                MainTransaction2.TittleHead.Text = "Quotation"
                Cursor = Cursors.Default
            Else
                Cursor = Cursors.WaitCursor
                MainTransaction2.WindowState = FormWindowState.Maximized
                MainTransaction2.Show()
                MainTransaction2.TittleHead.Text = "Quotation"
                SalesSubMenue.Visible = False
                Cursor = Cursors.Default
            End If
        End If
    End Sub
End Class
