' Reads per-group permission values and opens the application's vouchers, accounting screens and
' reports as windows inside this main frame. A timer reads three permission values (tender, shift
' and WIP) into text boxes. The tender value then controls later actions: when it is "Allow" and
' no shift is recorded, the Z-report dialog must be shown before a Physical Stock or Proforma
' Invoice voucher can open. Most menu handlers make a shared default form instance a child of this
' frame and show it. They then write its title or mode fields, so the child sees those values only
' after its load has run. Narrow sidebar buttons widen to 100 px with a full caption on hover and
' shrink back to 13 px with one letter when the mouse leaves.
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports System.IO
Imports System.Runtime.InteropServices
Imports System.Threading

Namespace Global.DordaFen
Partial Public Class MdiMainFrm
    Inherits System.Windows.Forms.Form
    Implements IMessageFilter

    ''' <summary>
    ''' Runs the three permission lookups, applies the tender check once, then switches the timer
    ''' off. Each lookup reopens con22 using the connection string from Form1's text box and filters
    ''' UsrPrmiss by the group label and a fixed PVoucher name. Only the first row's PView is copied
    ''' into the target box; if no row matches, the box keeps whatever text it already had.
    ''' </summary>
    Private Sub ShiftTimer_Tick(sender As Object, e As EventArgs) Handles ShiftTimer.Tick
        con22.ConnectionString = Form1.DTConText.Text
        ' Closing first means Open below is never called on a connection that is already open.
        If con22.State = ConnectionState.Open Then con22.Close()
        con22.Open()
        cmd22 = con22.CreateCommand
        cmd22.CommandType = CommandType.Text
        cmd22.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @UserGroup and PVoucher = 'Compulsory Tender'"
        ' PerUserName is compared with the user group label, so these permissions are stored and
        ' matched per group, not per login.
        cmd22.Parameters.AddWithValue("@UserGroup", UsergroupLBL.Text)
        cmd22.ExecuteNonQuery()
        Dim drr As SqlDataReader
        drr = cmd22.ExecuteReader
        ' An empty result leaves CompolsoryTenderTxt unchanged rather than clearing it.
        If drr.Read Then
            CompolsoryTenderTxt.Text = drr.Item(0).ToString
        End If
        con22.Close()
        '================================================================================================
        con22.ConnectionString = Form1.DTConText.Text
        If con22.State = ConnectionState.Open Then con22.Close()
        con22.Open()
        cmd22 = con22.CreateCommand
        cmd22.CommandType = CommandType.Text
        ' CreateCommand returns a fresh command with an empty parameter list, so adding @UserGroup
        ' again does not clash with the previous lookup's parameter.
        cmd22.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @UserGroup and PVoucher = 'Compulsory Shift'"
        cmd22.Parameters.AddWithValue("@UserGroup", UsergroupLBL.Text)
        cmd22.ExecuteNonQuery()
        Dim d4r As SqlDataReader
        d4r = cmd22.ExecuteReader
        If d4r.Read Then
            CompolsoryShiftTxt.Text = d4r.Item(0).ToString
        End If
        con22.Close()
        '=========================================================================
        con22.ConnectionString = Form1.DTConText.Text
        If con22.State = ConnectionState.Open Then con22.Close()
        con22.Open()
        cmd22 = con22.CreateCommand
        cmd22.CommandType = CommandType.Text
        ' Same pattern as the two lookups above, storing the WIP permission in CompolsoryWIPTxt.
        cmd22.CommandText = "SELECT PView FROM UsrPrmiss WHERE PerUserName = @UserGroup and PVoucher = 'Compulsory WIP'"
        cmd22.Parameters.AddWithValue("@UserGroup", UsergroupLBL.Text)
        cmd22.ExecuteNonQuery()
        Dim d5r As SqlDataReader
        d5r = cmd22.ExecuteReader
        If d5r.Read Then
            CompolsoryWIPTxt.Text = d5r.Item(0).ToString
        End If
        con22.Close()

        ' All three conditions must hold: tender permission "Allow", no shift in ShiftTXT, and the
        ' Z-report not already on screen. The Visible test matters because calling ShowDialog on a
        ' form that is already shown raises an exception.
        If CompolsoryTenderTxt.Text = "Allow" And ShiftTXT.Text = "" And ZReportPOS.Visible = False Then
            ZReportPOS.ShowDialog()
        End If
        ' The timer is disabled only after the modal dialog returns. While the dialog is open,
        ' further ticks can run this handler again, and the Visible test stops them from opening a
        ' second dialog.
        ShiftTimer.Enabled = False
    End Sub
    ''' <summary>
    ''' Opens the Z-report dialog directly, without the tender and shift conditions that the voucher
    ''' menus check.
    ''' </summary>
    Private Sub ZrptBtn_Click(sender As Object, e As EventArgs) Handles ZrptBtn.Click
        ZReportPOS.ShowDialog()
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        CounterClossingFrm.Show()
    End Sub

    ''' <summary>
    ''' Each sidebar button uses this hover/leave pair: 100 px wide with a readable caption while
    ''' hovered, 13 px wide with one letter otherwise.
    ''' </summary>
    Private Sub ZrptBtn_MouseHover(sender As Object, e As EventArgs) Handles ZrptBtn.MouseHover
        ZrptBtn.Width = 100
        ZrptBtn.Text = "Z-Report"
    End Sub

    Private Sub ZrptBtn_MouseLeave(sender As Object, e As EventArgs) Handles ZrptBtn.MouseLeave
        ZrptBtn.Width = 13
        ZrptBtn.Text = "Z"
    End Sub


    Private Sub Button5_MouseHover(sender As Object, e As EventArgs) Handles Button5.MouseHover
        Button5.Width = 100
        Button5.Text = "Day Closing"
    End Sub

    Private Sub Button5_MouseLeave(sender As Object, e As EventArgs) Handles Button5.MouseLeave
        Button5.Width = 13
        Button5.Text = "C"
    End Sub

    Private Sub dailysummarybtn_MouseHover(sender As Object, e As EventArgs) Handles dailysummarybtn.MouseHover
        dailysummarybtn.Width = 100
        dailysummarybtn.Text = "Day Summary"
    End Sub

    Private Sub dailysummarybtn_MouseLeave(sender As Object, e As EventArgs) Handles dailysummarybtn.MouseLeave
        dailysummarybtn.Width = 13
        dailysummarybtn.Text = "D"
    End Sub


    ''' <summary>
    ''' Collapsed, this button shows "S", the same letter as ShiftBtn, so only their positions tell
    ''' them apart.
    ''' </summary>
    Private Sub Button4_MouseHover(sender As Object, e As EventArgs) Handles Button4.MouseHover
        Button4.Width = 100
        Button4.Text = "Voucher Search"
    End Sub

    Private Sub Button4_MouseLeave(sender As Object, e As EventArgs) Handles Button4.MouseLeave
        Button4.Width = 13
        Button4.Text = "S"
    End Sub


    Private Sub Button3_MouseHover(sender As Object, e As EventArgs) Handles Button3.MouseHover
        Button3.Width = 100
        Button3.Text = "Statements"
    End Sub

    Private Sub Button3_MouseLeave(sender As Object, e As EventArgs) Handles Button3.MouseLeave
        Button3.Width = 13
        Button3.Text = "L"
    End Sub

    Private Sub Button14_MouseHover(sender As Object, e As EventArgs) Handles Button14.MouseHover
        Button14.Width = 100
        Button14.Text = "Stock Enquiry"
    End Sub

    Private Sub Button14_MouseLeave(sender As Object, e As EventArgs) Handles Button14.MouseLeave
        Button14.Width = 13
        Button14.Text = "i"
    End Sub

    ''' <summary>
    ''' Shown as a child window of this frame, non-modal.
    ''' </summary>
    Private Sub RepairDordaFenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RepairDordaFenToolStripMenuItem.Click
        RepairDordafen.MdiParent = Me
        RepairDordafen.Show()
    End Sub

    ''' <summary>
    ''' Applies the same tender/shift check as the timer, but stops after the dialog instead of
    ''' opening the voucher. The user has to choose the menu item again once a shift exists.
    ''' </summary>
    Private Sub PhysicalStockToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PhysicalStockToolStripMenuItem.Click
        If CompolsoryTenderTxt.Text = "Allow" And ShiftTXT.Text = "" And ZReportPOS.Visible = False Then
            ZReportPOS.ShowDialog()
            Exit Sub
        End If
        ' MainTransaction2 is a single instance shared by Physical Stock and Proforma Invoice.
        ' Refusing while it is visible prevents a voucher already in progress from being retitled
        ' and reused.
        If MainTransaction2.Visible Then
            MsgBox("Please Close The Opened Voucher.")
            Exit Sub
        End If


        ' "DordaFen ERP" and an empty Uinterface both use the MDI layout. Any other interface
        ' value shows the voucher maximized without setting its MdiParent here.
        If Uinterface.Text = "DordaFen ERP" Or Uinterface.Text = "" Then
            ' With the menu bar showing, the voucher floats as a child slightly smaller than the
            ' frame. For example, a 1366x768 frame gives a 1291x643 child.
            If MenuStrip1.Visible = True Then

                Cursor = Cursors.WaitCursor
                MainTransaction2.MdiParent = Me
                MainTransaction2.Width = Me.Width - 75
                MainTransaction2.Height = Me.Height - 125
                MainTransaction2.StartPosition = FormStartPosition.CenterScreen
                MainTransaction2.Show()
                ' The title is set after Show, so code that runs during the form's load still sees
                ' the previous title.
                MainTransaction2.TittleHead.Text = "Physical Stock"
                Cursor = Cursors.Default
            Else
                ' With the menu bar hidden, the voucher fills the whole client area instead of
                ' floating.
                Cursor = Cursors.WaitCursor

                CollapseSidebarForTransaction()
                ' Single requires exactly one MdiClient among this form's controls, namely the
                ' client area every MDI container has. It is read after the sidebar is collapsed,
                ' so the size used reflects that layout.
                Dim MdiClientArea As MdiClient = (From MdiClient In Controls.OfType(Of MdiClient)() Select MdiClient).Single()
                MainTransaction2.MdiParent = Me
                ' These three panels are hidden only in this full-area layout; the other branches
                ' leave their visibility as it is.
                MainTransaction2.Panel21.Visible = False
                MainTransaction2.Panel22.Visible = False
                MainTransaction2.Panel23.Visible = False
                MainTransaction2.Width = MdiClientArea.ClientSize.Width
                MainTransaction2.Height = MdiClientArea.ClientSize.Height
                ' Manual start position is what makes Location (0,0) take effect. Otherwise the
                ' start position would place the form itself when it is first shown.
                MainTransaction2.StartPosition = FormStartPosition.Manual
                MainTransaction2.Location = New Point(0, 0)
                MainTransaction2.Show()
                MainTransaction2.TittleHead.Text = "Physical Stock"
                Cursor = Cursors.Default
            End If


        Else

            Cursor = Cursors.WaitCursor
            ' For other interface values the voucher is shown maximized, and it becomes a child of
            ' this frame only if MdiParent was set earlier.
            MainTransaction2.WindowState = FormWindowState.Maximized
            MainTransaction2.Show()
            MainTransaction2.TittleHead.Text = "Physical Stock"
            Cursor = Cursors.Default

        End If

    End Sub

    ''' <summary>
    ''' Before the order screen is shown, its selection controls are hidden and the grid is sorted
    ''' ascending by column index 10. The grid must therefore have at least eleven columns.
    ''' </summary>
    Private Sub OrdersToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OrdersToolStripMenuItem.Click
        KOTfrm.SelectBtn.Visible = False
        KOTfrm.ComboBox2.Visible = False
        KOTfrm.OrderMgmtDataGridView.Sort(KOTfrm.OrderMgmtDataGridView.Columns(10), System.ComponentModel.ListSortDirection.Ascending)
        KOTfrm.Show()

    End Sub

    ''' <summary>
    ''' Opens the tender Z-report as a child window, separate from the modal ZReportPOS dialog used
    ''' for the shift checks.
    ''' </summary>
    Private Sub TendersZReportToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TendersZReportToolStripMenuItem.Click
        ZReportFrm.MdiParent = Me
        ZReportFrm.Show()
    End Sub

    Private Sub ForceDeleteTransactionsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ForceDeleteTransactionsToolStripMenuItem.Click
        ' Access requires the role label to read exactly "Admin"; any other text, including empty,
        ' gets the refusal message.
        If UserRollLbl.Text = "Admin" Then
            FourceDeleteTransactions.ShowDialog()
        Else
            MsgBox("Admins Only")
        End If

    End Sub

    Private Sub UpdateAnywhereSearchToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UpdateAnywhereSearchToolStripMenuItem.Click
        ' This check works the other way round: only the exact text "User" is blocked, so any
        ' other role text, empty included, opens the screen.
        If UserRollLbl.Text = "User" Then
            MsgBox("Please Login Admin.")
            Exit Sub
        End If

        UpdateAnywhereSearch.MdiParent = Me
        UpdateAnywhereSearch.Show()
    End Sub


    Private Sub ProformaInvoiceToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ProformaInvoiceToolStripMenuItem.Click

        ' Matches the Physical Stock handler step for step; only the title written into the shared
        ' voucher differs.
        If CompolsoryTenderTxt.Text = "Allow" And ShiftTXT.Text = "" And ZReportPOS.Visible = False Then
            ZReportPOS.ShowDialog()
            Exit Sub
        End If

        If MainTransaction2.Visible Then
            MsgBox("Please Close The Opened Voucher.")
            Exit Sub
        End If
        ' The same three layouts as Physical Stock: floating child with the menu bar, full client
        ' area without it, or maximized for other interfaces.
        If Uinterface.Text = "DordaFen ERP" Or Uinterface.Text = "" Then

            If MenuStrip1.Visible = True Then

                Cursor = Cursors.WaitCursor
                MainTransaction2.MdiParent = Me
                MainTransaction2.Width = Me.Width - 75
                MainTransaction2.Height = Me.Height - 125
                MainTransaction2.StartPosition = FormStartPosition.CenterScreen
                MainTransaction2.Show()
                MainTransaction2.TittleHead.Text = "Proforma Invoice"
                Cursor = Cursors.Default
            Else

                Cursor = Cursors.WaitCursor
                CollapseSidebarForTransaction()
                Dim MdiClientArea As MdiClient = (From MdiClient In Controls.OfType(Of MdiClient)() Select MdiClient).Single()
                MainTransaction2.MdiParent = Me
                MainTransaction2.Panel21.Visible = False
                MainTransaction2.Panel22.Visible = False
                MainTransaction2.Panel23.Visible = False
                MainTransaction2.Width = MdiClientArea.ClientSize.Width
                MainTransaction2.Height = MdiClientArea.ClientSize.Height
                MainTransaction2.StartPosition = FormStartPosition.Manual
                MainTransaction2.Location = New Point(0, 0)
                MainTransaction2.Show()
                MainTransaction2.TittleHead.Text = "Proforma Invoice"
                Cursor = Cursors.Default
            End If

        Else

            Cursor = Cursors.WaitCursor
            MainTransaction2.WindowState = FormWindowState.Maximized
            MainTransaction2.Show()
            MainTransaction2.TittleHead.Text = "Proforma Invoice"
            Cursor = Cursors.Default

        End If

    End Sub

    ''' <summary>
    ''' Opens the expiry dashboard as a child window of this frame.
    ''' </summary>
    Private Sub ExpiryTrackingToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExpiryTrackingToolStripMenuItem.Click
        ExpiryDashboard.MdiParent = Me
        ExpiryDashboard.Show()
    End Sub


    Private Sub ToolStripMenuItem4_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem4.Click
        E_Invoice_MainFrm.MdiParent = Me
        E_Invoice_MainFrm.Show()
    End Sub


    ''' <summary>
    ''' Receipt and Payment share RecPayFrm. Only the title written after Show tells the form which
    ''' mode it is in, which is why a second voucher cannot open while one is visible.
    ''' </summary>
    Private Sub ReceiptToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ReceiptToolStripMenuItem1.Click
        If RecPayFrm.Visible Then
            MsgBox("Please Close The Opened Voucher.")
            Exit Sub
        End If
        Cursor = Cursors.WaitCursor
        RecPayFrm.MdiParent = Me
        RecPayFrm.Show()
        RecPayFrm.TittleHead.Text = "Receipt"
        Cursor = Cursors.Default
    End Sub

    Private Sub PaymentToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles PaymentToolStripMenuItem1.Click
        If RecPayFrm.Visible Then
            MsgBox("Please Close The Opened Voucher.")
            Exit Sub
        End If
        Cursor = Cursors.WaitCursor
        RecPayFrm.MdiParent = Me
        RecPayFrm.Show()
        RecPayFrm.TittleHead.Text = "Payment"
        Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' RecPayPartyFrm gets its mode from two fields: the title chooses the customer or supplier
    ''' side, and ActLBL chooses a sub-type. ActLBL is cleared here because the shared instance
    ''' would otherwise keep the sub-type from its last use.
    ''' </summary>
    Private Sub ReceiptFromCustomersToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ReceiptFromCustomersToolStripMenuItem.Click
        If RecPayPartyFrm.Visible Then
            MsgBox("Please Close The Opened Voucher.")
            Exit Sub
        End If
        Cursor = Cursors.WaitCursor
        RecPayPartyFrm.MdiParent = Me
        RecPayPartyFrm.Show()
        RecPayPartyFrm.TittleHead.Text = "Receipt (Customers)"
        RecPayPartyFrm.ActLBL.Text = ""
        Cursor = Cursors.Default
    End Sub

    Private Sub PaymentToSuppliersToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PaymentToSuppliersToolStripMenuItem.Click
        If RecPayPartyFrm.Visible Then
            MsgBox("Please Close The Opened Voucher.")
            Exit Sub
        End If
        Cursor = Cursors.WaitCursor
        RecPayPartyFrm.MdiParent = Me
        RecPayPartyFrm.Show()
        RecPayPartyFrm.TittleHead.Text = "Payment (Suppliers)"
        RecPayPartyFrm.ActLBL.Text = ""
        Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Discount Allowed reuses the customer receipt title and sets the sub-type in ActLBL.
    ''' </summary>
    Private Sub DiscountAllowedToCustomersToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DiscountAllowedToCustomersToolStripMenuItem.Click
        If RecPayPartyFrm.Visible Then
            MsgBox("Please Close The Opened Voucher.")
            Exit Sub
        End If
        Cursor = Cursors.WaitCursor
        RecPayPartyFrm.MdiParent = Me
        RecPayPartyFrm.Show()
        RecPayPartyFrm.TittleHead.Text = "Receipt (Customers)"
        RecPayPartyFrm.ActLBL.Text = "Discount Allowed"
        Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Discount Received pairs the supplier payment title with its own sub-type.
    ''' </summary>
    Private Sub DiscountReceivedFromSuppliersToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DiscountReceivedFromSuppliersToolStripMenuItem.Click
        If RecPayPartyFrm.Visible Then
            MsgBox("Please Close The Opened Voucher.")
            Exit Sub
        End If
        Cursor = Cursors.WaitCursor
        RecPayPartyFrm.MdiParent = Me
        RecPayPartyFrm.Show()
        RecPayPartyFrm.TittleHead.Text = "Payment (Suppliers)"
        RecPayPartyFrm.ActLBL.Text = "Discount Received"
        Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Write Off is also a customer receipt sub-type; only ActLBL separates it from a plain
    ''' receipt.
    ''' </summary>
    Private Sub WriteOffUnToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WriteOffUnToolStripMenuItem.Click
        If RecPayPartyFrm.Visible Then
            MsgBox("Please Close The Opened Voucher.")
            Exit Sub
        End If
        Cursor = Cursors.WaitCursor
        RecPayPartyFrm.MdiParent = Me
        RecPayPartyFrm.Show()
        RecPayPartyFrm.TittleHead.Text = "Receipt (Customers)"
        RecPayPartyFrm.ActLBL.Text = "Write Off"
        Cursor = Cursors.Default
    End Sub

    Private Sub AccountsSummaryToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AccountsSummaryToolStripMenuItem.Click
        AccountsSummaryFrm.Show()
    End Sub

    ''' <summary>
    ''' The sidebar button and the menu item open the same summary form without making it a child
    ''' window.
    ''' </summary>
    Private Sub AccountsSummaryBtn_Click(sender As Object, e As EventArgs) Handles AccountsSummaryBtn.Click
        AccountsSummaryFrm.Show()
    End Sub

    Private Sub AccountsSummaryBtn_MouseHover(sender As Object, e As EventArgs) Handles AccountsSummaryBtn.MouseHover
        AccountsSummaryBtn.Width = 100
        AccountsSummaryBtn.Text = "Acc Summary"
    End Sub

    Private Sub AccountsSummaryBtn_MouseLeave(sender As Object, e As EventArgs) Handles AccountsSummaryBtn.MouseLeave
        AccountsSummaryBtn.Width = 13
        AccountsSummaryBtn.Text = "A"
    End Sub

    ''' <summary>
    ''' importBtn is hidden after Show, so it stays hidden even if the form's load makes it visible.
    ''' </summary>
    Private Sub StockTransferRequestToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles StockTransferRequestToolStripMenuItem.Click
        StockTransferRequestDashboardFrm.MdiParent = Me
        StockTransferRequestDashboardFrm.Show()
        StockTransferRequestDashboardFrm.importBtn.Visible = False
    End Sub

    Private Sub WeighingScalePriceUpdaterToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WeighingScalePriceUpdaterToolStripMenuItem.Click
        WeighingScaleUpdater.MdiParent = Me
        WeighingScaleUpdater.Show()
    End Sub

    Private Sub RebateAnalysisReportToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RebateAnalysisReportToolStripMenuItem.Click
        ' A minimized report is restored to maximized and its Timer1 re-enabled instead of being
        ' shown again. Show is used only when it is not minimized.
        If RebateAnalysisReport.WindowState = FormWindowState.Minimized Then
            RebateAnalysisReport.WindowState = FormWindowState.Maximized
            RebateAnalysisReport.Timer1.Enabled = True
            Exit Sub
        End If
        RebateAnalysisReport.Show()
    End Sub

    Private Sub UpdateInventoryLedgerToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UpdateInventoryLedgerToolStripMenuItem.Click
        If UserRollLbl.Text = "Admin" Then
            UpdateInventoryLedger.MdiParent = Me
            UpdateInventoryLedger.Show()
        Else
            MsgBox("Admins Only")
        End If
    End Sub

    Private Sub TrialBalanceNewBetaReleaseToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TrialBalanceNewBetaReleaseToolStripMenuItem.Click
        FinanceReportFrm.Show()
    End Sub

    ''' <summary>
    ''' TopMost is set after Show, keeping the shift window above other windows once it is on
    ''' screen.
    ''' </summary>
    Private Sub ShiftBtn_Click(sender As Object, e As EventArgs) Handles ShiftBtn.Click
        ShiftFrm.Show()
        ShiftFrm.TopMost = True
    End Sub

    Private Sub ShiftBtn_MouseHover(sender As Object, e As EventArgs) Handles ShiftBtn.MouseHover
        ShiftBtn.Width = 100
        ShiftBtn.Text = "Shift"
    End Sub

    Private Sub ShiftBtn_MouseLeave(sender As Object, e As EventArgs) Handles ShiftBtn.MouseLeave
        ShiftBtn.Width = 13
        ShiftBtn.Text = "S"
    End Sub

    Private Sub EmployeePINToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EmployeePINToolStripMenuItem.Click
        If UserRollLbl.Text = "Admin" Then
            EmployeePIN.MdiParent = Me
            EmployeePIN.Show()
        Else
            MsgBox("Admin only.")
        End If

    End Sub

    ''' <summary>
    ''' The horizontal Profit and Loss and horizontal Balance Sheet menu items both simply show
    ''' PandL.
    ''' </summary>
    Private Sub HorizontalToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles HorizontalToolStripMenuItem2.Click
        PandL.Show()
    End Sub

    ''' <summary>
    ''' The vertical Profit and Loss view uses FinalAccountsFrm with RadioButton2 selected and the
    ''' carry option unchecked and hidden.
    ''' </summary>
    Private Sub VerticalToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles VerticalToolStripMenuItem2.Click
        If FinalAccountsFrm.Visible Then
            MsgBox("Please Close The Opened Report.")
            Exit Sub
        End If
        FinalAccountsFrm.MdiParent = Me
        FinalAccountsFrm.Show()
        FinalAccountsFrm.HedderLabel.Text = "Profit And Loss Account"
        FinalAccountsFrm.RadioButton2.Checked = True
        FinalAccountsFrm.CarryCheck.Checked = False
        FinalAccountsFrm.CarryCheck.Visible = False
    End Sub

    Private Sub HorizontalToolStripMenuItem3_Click(sender As Object, e As EventArgs) Handles HorizontalToolStripMenuItem3.Click
        PandL.Show()
    End Sub

    ''' <summary>
    ''' The vertical Balance Sheet uses the same form with RadioButton3 selected and the carry
    ''' option checked and visible, so the two views differ only in these settings.
    ''' </summary>
    Private Sub VerticalToolStripMenuItem3_Click(sender As Object, e As EventArgs) Handles VerticalToolStripMenuItem3.Click
        If FinalAccountsFrm.Visible Then
            MsgBox("Please Close The Opened Report.")
            Exit Sub
        End If
        FinalAccountsFrm.MdiParent = Me
        FinalAccountsFrm.Show()
        FinalAccountsFrm.HedderLabel.Text = "Balance Sheet"
        FinalAccountsFrm.RadioButton3.Checked = True
        FinalAccountsFrm.CarryCheck.Checked = True
        FinalAccountsFrm.CarryCheck.Visible = True
    End Sub

    Private Sub TrialBalanceToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles TrialBalanceToolStripMenuItem1.Click
        ' If checking or creating the template folder fails, the error handler jumps to L0, so the
        ' trial balance still opens.
        On Error GoTo L0
        ' Environment.CurrentDirectory is the process working directory, so the folder is created
        ' relative to wherever the application was started from.
        Dim dynamicPath As String = Environment.CurrentDirectory & "\Templates\Reports\TrialBalance"
        Dim folderPath As String = dynamicPath
        If Not Directory.Exists(folderPath) Then
            Directory.CreateDirectory(folderPath)
        End If
' Both labels mark the point after the folder step, reached whether that step succeeded or raised
' an error.
L0:
393:
        TBFrm.Show()
    End Sub

    Private Sub DayBookToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DayBookToolStripMenuItem.Click
        ' TopMost is set before Show, so the day book opens already above other windows.
        DayBookV2frm.TopMost = True
        DayBookV2frm.Show()
    End Sub

    Private Sub CashBtn_Click(sender As Object, e As EventArgs) Handles CashBtn.Click
        ' MousePosition gives screen coordinates, which is what this Show overload expects, so the
        ' menu opens at the cursor.
        ContextMenuStrip1.Show(MousePosition.X, MousePosition.Y)
    End Sub

End Class
End Namespace
