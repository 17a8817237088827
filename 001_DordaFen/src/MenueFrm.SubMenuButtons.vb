' Handles the sub-menu buttons of the main menu form by opening voucher, transaction and setup
' windows inside the MDI frame MdiMainFrm. The voucher windows are single shared form instances,
' so each handler first checks Visible and refuses a second open with a message. MainTransaction2
' serves several purposes, and the title each handler writes into its TittleHead label is what
' tells the screens apart. The layout depends on MdiMainFrm.Uinterface.Text: for "DordaFen ERP" or
' empty it becomes a sized, centred MDI child, and for any other value it is shown maximized.
' Three buttons only toggle the Sales, Purchase and Opening sub-menu panels that the other
' handlers hide after opening a window.
Imports System.Data.SqlClient
Imports DordaFen.Ledger_Form.frmLedgerView
Partial Class MenueFrm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Opens the voucher type picked in VoucherSettingTBLDataGridView, using column 0 of the
    ''' current row to choose the form and column 1 as its title. Nothing opens unless SearchText2
    ''' holds text and a row is current. For example, a row of ("Contra", X) opens Journalfrm3
    ''' titled X, while a type not listed in any branch, such as "Sales", falls through to
    ''' MainTransaction2.
    ''' </summary>
    Private Sub Button18_Click(sender As Object, e As EventArgs) Handles Button18.Click
        Me.Cursor = Cursors.WaitCursor
        If SearchText2.Text <> "" AndAlso VoucherSettingTBLDataGridView.CurrentRow IsNot Nothing Then
            ' Receipt and Payment share RecPayFrm. Contra, Journal and Opening share Journalfrm3.
            ' Only JournalAdv has its own form.
            If VoucherSettingTBLDataGridView.CurrentRow.Cells(0).Value = "Receipt" Or VoucherSettingTBLDataGridView.CurrentRow.Cells(0).Value = "Payment" Then
                If RecPayFrm.Visible = True Then
                    MsgBox("Please Close The Opened Voucher.")
                Else
                    RecPayFrm.MdiParent = MdiMainFrm
                    RecPayFrm.Show()
                    ' The title is written after Show, so on a first display the form's Load
                    ' handler has already run by the time TittleHead changes.
                    RecPayFrm.TittleHead.Text = VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value
                End If
            ElseIf VoucherSettingTBLDataGridView.CurrentRow.Cells(0).Value = "Contra" Or VoucherSettingTBLDataGridView.CurrentRow.Cells(0).Value = "Journal" Or VoucherSettingTBLDataGridView.CurrentRow.Cells(0).Value = "Opening" Then
                If Journalfrm3.Visible = True Then
                    MsgBox("Please Close The Opened Voucher.")
                Else
                    Journalfrm3.MdiParent = MdiMainFrm
                    Journalfrm3.Show()
                    Journalfrm3.TittleHead.Text = VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value
                End If
            ElseIf VoucherSettingTBLDataGridView.CurrentRow.Cells(0).Value = "JournalAdv" Then
                If JournalAdvFrm.Visible = True Then
                    MsgBox("Please Close The Opened Voucher.")
                Else
                    JournalAdvFrm.MdiParent = MdiMainFrm
                    JournalAdvFrm.Show()
                    JournalAdvFrm.TittleHead.Text = VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value
                End If
            Else
                If MainTransaction2.Visible = True Then
                    MsgBox("Please Close The Opened Voucher.")
                Else
                    ' In the classic interface the window is made a child of MdiMainFrm and sized
                    ' 75 px narrower and 125 px shorter than the frame. For example, a 1366 x 768
                    ' frame gives a 1291 x 643 window.
                    If MdiMainFrm.Uinterface.Text = "DordaFen ERP" Or MdiMainFrm.Uinterface.Text = "" Then
                        Me.Cursor = Cursors.WaitCursor
                        MainTransaction2.MdiParent = MdiMainFrm
                        MainTransaction2.Width = MdiMainFrm.Width - 75
                        MainTransaction2.Height = MdiMainFrm.Height - 125
                        MainTransaction2.StartPosition = FormStartPosition.CenterScreen
                        MainTransaction2.Show()
                        MainTransaction2.TittleHead.Text = VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value
                        Me.Cursor = Cursors.Default
                    Else
                        Me.Cursor = Cursors.WaitCursor
                        ' In any other interface MdiParent is not set here, so the window stays
                        ' wherever it was last placed and is maximized.
                        MainTransaction2.WindowState = FormWindowState.Maximized
                        MainTransaction2.Show()
                        MainTransaction2.TittleHead.Text = VoucherSettingTBLDataGridView.CurrentRow.Cells(1).Value
                        Me.Cursor = Cursors.Default
                    End If
                End If
            End If
        End If
        ' The search text is cleared on every path, including refusals and the case with no row
        ' selected. Each later open therefore needs fresh input in SearchText2.
        SearchText2.Text = ""
        Me.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' Runs VCTempOpenBtn_Click once and then stops the timer, so each enabling of Timer1 triggers
    ''' the open a single time, as long as that call returns normally.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        VCTempOpenBtn_Click(sender, e)
        Timer1.Enabled = False
    End Sub

    Private Sub OpenVcBtn_DoubleClick(sender As Object, e As EventArgs) Handles OpenVcBtn.DoubleClick

    End Sub

    Private Sub Button20_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Button12_Click_1(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Opens MainTransaction2 as the "Location Transfer" screen, using the same open-once check and
    ''' interface-dependent layout as the voucher grid. In the classic branch it leaves
    ''' SalesSubMenue as it is. In the maximized branch it hides that panel.
    ''' </summary>
    Private Sub LocationTransferBtn_Click(sender As Object, e As EventArgs) Handles LocationTransferBtn.Click
        If MainTransaction2.Visible = True Then
            MsgBox("Please Close The Opened Voucher.")
            Exit Sub
        End If
        ' The width and height offsets match the other MainTransaction2 openers, so every screen
        ' hosted by that form appears with the same size in the classic interface.
        If MdiMainFrm.Uinterface.Text = "DordaFen ERP" Or MdiMainFrm.Uinterface.Text = "" Then
            Me.Cursor = Cursors.WaitCursor
            MainTransaction2.MdiParent = MdiMainFrm
            MainTransaction2.Width = MdiMainFrm.Width - 75
            MainTransaction2.Height = MdiMainFrm.Height - 125
            MainTransaction2.StartPosition = FormStartPosition.CenterScreen
            MainTransaction2.Show()
            MainTransaction2.TittleHead.Text = "Location Transfer"
            Me.Cursor = Cursors.Default
        Else
            Me.Cursor = Cursors.WaitCursor
            MainTransaction2.WindowState = FormWindowState.Maximized
            MainTransaction2.Show()
            MainTransaction2.TittleHead.Text = "Location Transfer"
            SalesSubMenue.Visible = False
            Me.Cursor = Cursors.Default
        End If
    End Sub

    ''' <summary>
    ''' Opens MainTransaction2 titled "Cash Memo" and hides the sales sub-menu in both layout
    ''' branches, so the menu closes once a selection is made.
    ''' </summary>
    Private Sub CashMemoBtn_Click(sender As Object, e As EventArgs) Handles CashMemoBtn.Click
        If MainTransaction2.Visible = True Then
            MsgBox("Please Close The Opened Voucher.")
            Exit Sub
        End If
        If MdiMainFrm.Uinterface.Text = "DordaFen ERP" Or MdiMainFrm.Uinterface.Text = "" Then
            Me.Cursor = Cursors.WaitCursor
            MainTransaction2.MdiParent = MdiMainFrm
            MainTransaction2.Width = MdiMainFrm.Width - 75
            MainTransaction2.Height = MdiMainFrm.Height - 125
            MainTransaction2.StartPosition = FormStartPosition.CenterScreen
            MainTransaction2.Show()
            MainTransaction2.TittleHead.Text = "Cash Memo"
            SalesSubMenue.Visible = False
            Me.Cursor = Cursors.Default
        Else
            Me.Cursor = Cursors.WaitCursor
            MainTransaction2.WindowState = FormWindowState.Maximized
            MainTransaction2.Show()
            MainTransaction2.TittleHead.Text = "Cash Memo"
            SalesSubMenue.Visible = False
            Me.Cursor = Cursors.Default
        End If

    End Sub

    ''' <summary>
    ''' Same flow as Cash Memo, but the shared transaction form is titled "Service Register".
    ''' </summary>
    Private Sub ServiceBtn_Click(sender As Object, e As EventArgs) Handles ServiceBtn.Click
        If MainTransaction2.Visible = True Then
            MsgBox("Please Close The Opened Voucher.")
            Exit Sub
        End If
        If MdiMainFrm.Uinterface.Text = "DordaFen ERP" Or MdiMainFrm.Uinterface.Text = "" Then
            Me.Cursor = Cursors.WaitCursor
            MainTransaction2.MdiParent = MdiMainFrm
            MainTransaction2.Width = MdiMainFrm.Width - 75
            MainTransaction2.Height = MdiMainFrm.Height - 125
            MainTransaction2.StartPosition = FormStartPosition.CenterScreen
            MainTransaction2.Show()
            MainTransaction2.TittleHead.Text = "Service Register"
            SalesSubMenue.Visible = False
            Me.Cursor = Cursors.Default
        Else
            Me.Cursor = Cursors.WaitCursor
            MainTransaction2.WindowState = FormWindowState.Maximized
            MainTransaction2.Show()
            MainTransaction2.TittleHead.Text = "Service Register"
            SalesSubMenue.Visible = False
            Me.Cursor = Cursors.Default
        End If

    End Sub

    ''' <summary>
    ''' Same flow again, with the title "POS". The exact title string is the only difference between
    ''' these sales screens.
    ''' </summary>
    Private Sub PosBtn_Click(sender As Object, e As EventArgs) Handles PosBtn.Click
        If MainTransaction2.Visible = True Then
            MsgBox("Please Close The Opened Voucher.")
            Exit Sub
        End If
        If MdiMainFrm.Uinterface.Text = "DordaFen ERP" Or MdiMainFrm.Uinterface.Text = "" Then
            Me.Cursor = Cursors.WaitCursor
            MainTransaction2.MdiParent = MdiMainFrm
            MainTransaction2.Width = MdiMainFrm.Width - 75
            MainTransaction2.Height = MdiMainFrm.Height - 125
            MainTransaction2.StartPosition = FormStartPosition.CenterScreen
            MainTransaction2.Show()
            MainTransaction2.TittleHead.Text = "POS"
            SalesSubMenue.Visible = False
            Me.Cursor = Cursors.Default
        Else
            Me.Cursor = Cursors.WaitCursor
            MainTransaction2.WindowState = FormWindowState.Maximized
            MainTransaction2.Show()
            MainTransaction2.TittleHead.Text = "POS"
            SalesSubMenue.Visible = False
            Me.Cursor = Cursors.Default
        End If

    End Sub

    ''' <summary>
    ''' Toggles the sales sub-menu panel. The sales handlers above hide it again after opening a
    ''' screen.
    ''' </summary>
    Private Sub Button14_Click_1(sender As Object, e As EventArgs) Handles Button14.Click
        If SalesSubMenue.Visible = False Then
            SalesSubMenue.Visible = True
        Else
            SalesSubMenue.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Opens MainTransaction2 as "Local Purchase" and closes the purchase sub-menu rather than the
    ''' sales one.
    ''' </summary>
    Private Sub LocalPurchaseBtn_Click(sender As Object, e As EventArgs) Handles LocalPurchaseBtn.Click
        If MainTransaction2.Visible = True Then
            MsgBox("Please Close The Opened Voucher.")
            Exit Sub
        End If

        If MdiMainFrm.Uinterface.Text = "DordaFen ERP" Or MdiMainFrm.Uinterface.Text = "" Then
            Me.Cursor = Cursors.WaitCursor
            MainTransaction2.MdiParent = MdiMainFrm
            MainTransaction2.Width = MdiMainFrm.Width - 75
            MainTransaction2.Height = MdiMainFrm.Height - 125
            MainTransaction2.StartPosition = FormStartPosition.CenterScreen
            MainTransaction2.Show()
            MainTransaction2.TittleHead.Text = "Local Purchase"
            PurchaseSubMenue.Visible = False
            Me.Cursor = Cursors.Default
        Else
            Me.Cursor = Cursors.WaitCursor
            MainTransaction2.WindowState = FormWindowState.Maximized
            MainTransaction2.Show()
            MainTransaction2.TittleHead.Text = "Local Purchase"
            PurchaseSubMenue.Visible = False
            Me.Cursor = Cursors.Default
        End If
    End Sub

    ''' <summary>
    ''' Toggles the purchase sub-menu panel that LocalPurchaseBtn hides after use.
    ''' </summary>
    Private Sub Button23_Click(sender As Object, e As EventArgs) Handles Button23.Click
        If PurchaseSubMenue.Visible = False Then
            PurchaseSubMenue.Visible = True
        Else
            PurchaseSubMenue.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Opens JournalAdvFrm directly under the title "JournalAdv", the same value the voucher grid
    ''' matches in column 0. It is always an MDI child, with no interface-dependent layout.
    ''' </summary>
    Private Sub JournalAdvancedBtn_Click(sender As Object, e As EventArgs) Handles JournalAdvancedBtn.Click
        If JournalAdvFrm.Visible = True Then
            MsgBox("Please Close The Opened Voucher.")
            Exit Sub
        End If
        Me.Cursor = Cursors.WaitCursor
        JournalAdvFrm.MdiParent = MdiMainFrm
        JournalAdvFrm.Show()
        JournalAdvFrm.TittleHead.Text = "JournalAdv"
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Opens Journalfrm3 as an opening entry for payables. The title "Opening" is written first and
    ''' then read back, so LedgerCombo is set to the "Opening" ledger on this path. Disabling the
    ''' combo keeps the user from changing that side of the entry.
    ''' </summary>
    Private Sub oppayablebtn_Click(sender As Object, e As EventArgs) Handles oppayablebtn.Click
        If Journalfrm3.Visible = True Then
            MsgBox("Please Close The Opened Voucher.")
            Exit Sub
        End If
        Me.Cursor = Cursors.WaitCursor
        Journalfrm3.MdiParent = MdiMainFrm
        Journalfrm3.Show()
        Journalfrm3.TittleHead.Text = "Opening"
        ' The values are placed into the combo after Show, so whatever the form loads into its
        ' controls during Load comes before this fixed value.
        If Journalfrm3.TittleHead.Text = "Opening" Then
            Journalfrm3.LedgerCombo.Text = "Opening"
            Journalfrm3.LedgerCombo.Enabled = False
        End If
        ' Hiding the Opening sub-menu here means the panel closes only on a successful open. After
        ' the refusal above it stays visible.
        OpeningSubMenue.Visible = False
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' The receivables version locks PayFromCombo instead of LedgerCombo to "Opening", so the other
    ''' side of the entry is fixed.
    ''' </summary>
    Private Sub opReceivablebtn_Click(sender As Object, e As EventArgs) Handles opReceivablebtn.Click
        If Journalfrm3.Visible = True Then
            MsgBox("Please Close The Opened Voucher.")
            Exit Sub
        End If
        Me.Cursor = Cursors.WaitCursor
        Journalfrm3.MdiParent = MdiMainFrm
        Journalfrm3.Show()
        Journalfrm3.TittleHead.Text = "Opening"
        If Journalfrm3.TittleHead.Text = "Opening" Then
            Journalfrm3.PayFromCombo.Text = "Opening"
            Journalfrm3.PayFromCombo.Enabled = False
        End If
        OpeningSubMenue.Visible = False
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Same behaviour as opReceivablebtn: PayFromCombo is fixed to "Opening" and disabled.
    ''' </summary>
    Private Sub opCashbankbtn_Click(sender As Object, e As EventArgs) Handles opCashbankbtn.Click
        If Journalfrm3.Visible = True Then
            MsgBox("Please Close The Opened Voucher.")
            Exit Sub
        End If
        Me.Cursor = Cursors.WaitCursor
        Journalfrm3.MdiParent = MdiMainFrm
        Journalfrm3.Show()
        Journalfrm3.TittleHead.Text = "Opening"
        If Journalfrm3.TittleHead.Text = "Opening" Then
            Journalfrm3.PayFromCombo.Text = "Opening"
            Journalfrm3.PayFromCombo.Enabled = False
        End If
        OpeningSubMenue.Visible = False
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Same behaviour as opReceivablebtn for assets: PayFromCombo is fixed to "Opening" and
    ''' disabled.
    ''' </summary>
    Private Sub opAssetsbtn_Click(sender As Object, e As EventArgs) Handles opAssetsbtn.Click
        If Journalfrm3.Visible = True Then
            MsgBox("Please Close The Opened Voucher.")
            Exit Sub
        End If
        Me.Cursor = Cursors.WaitCursor
        Journalfrm3.MdiParent = MdiMainFrm
        Journalfrm3.Show()
        Journalfrm3.TittleHead.Text = "Opening"
        If Journalfrm3.TittleHead.Text = "Opening" Then
            Journalfrm3.PayFromCombo.Text = "Opening"
            Journalfrm3.PayFromCombo.Enabled = False
        End If
        OpeningSubMenue.Visible = False
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' General opening entry. The form is titled "Opening", but neither combo is prefilled or
    ''' locked, so both ledgers stay editable.
    ''' </summary>
    Private Sub opBtn_Click(sender As Object, e As EventArgs) Handles opBtn.Click
        If Journalfrm3.Visible = True Then
            MsgBox("Please Close The Opened Voucher.")
            Exit Sub
        End If
        Me.Cursor = Cursors.WaitCursor
        Journalfrm3.MdiParent = MdiMainFrm
        Journalfrm3.Show()
        Journalfrm3.TittleHead.Text = "Opening"
        If Journalfrm3.TittleHead.Text = "Opening" Then
        End If
        OpeningSubMenue.Visible = False
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Toggles the Opening sub-menu panel that the opening handlers above close after a successful
    ''' open.
    ''' </summary>
    Private Sub Button15_Click_1(sender As Object, e As EventArgs) Handles Button15.Click
        If OpeningSubMenue.Visible = False Then
            OpeningSubMenue.Visible = True
        Else
            OpeningSubMenue.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Shows the stock location head form as an MDI child. There is no Visible check here, so a
    ''' second click simply calls Show again on the same instance.
    ''' </summary>
    Private Sub StockLocHead_Click(sender As Object, e As EventArgs) Handles StockLocHead.Click
        StockLocationHeadFrm.MdiParent = MdiMainFrm
        StockLocationHeadFrm.Show()
    End Sub
    ''' <summary>
    ''' Shows AdditionalVouchers under MdiMainFrm in the same unchecked way as the stock location
    ''' form.
    ''' </summary>
    Private Sub VoucherHeasBtn_Click(sender As Object, e As EventArgs) Handles VoucherHeasBtn.Click

        AdditionalVouchers.MdiParent = MdiMainFrm
        AdditionalVouchers.Show()
    End Sub
End Class
