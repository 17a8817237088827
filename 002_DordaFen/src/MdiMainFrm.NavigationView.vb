' Switches the MDI main window between a classic menu-strip layout and a modern sidebar whose Home
' button shows a dashboard child form. The constructor reads the saved view choice, and OnLoad
' applies the branch color and then ApplyNavigationView. In modern mode, each MDI child activation
' queues one deferred check through BeginInvoke. SyncDashboardVisibility hides the dashboard while
' any other form is visible. Otherwise it starts a 120 ms timer whose tick shows the dashboard.
' The flags dashboardCheckQueued and updatingDashboardVisibility keep these checks from stacking
' up or re-entering.
Imports System.Data.SqlClient
Imports Microsoft.Reporting.WinForms
Imports System.IO

Namespace Global.DordaFen
Partial Public Class MdiMainFrm
    Inherits Form
    Implements IMessageFilter
#Region "Classic/Modern Navigation Toggle"
    ''' <summary>
    ''' Started only when nothing covers the workspace and stopped once another form appears, so the
    ''' dashboard shows only after a 120 ms quiet period.
    ''' </summary>
    Private WithEvents dashboardRevealTimer As Timer
    ''' <summary>
    ''' Stays Nothing at design time because the constructor returns early there, which is why
    ''' several handlers test it first.
    ''' </summary>
    Private WithEvents navigationWorkspace As MdiClient
    ''' <summary>
    ''' UpdateHomeSelection uses this to repaint the previously selected category when Home takes
    ''' the selection.
    ''' </summary>
    Private sidebarEntries As New Dictionary(Of Button, SidebarEntry)
    Private sidebarItems As New Dictionary(Of ToolStripMenuItem, SidebarEntry)
    ''' <summary>
    ''' Keys compare ordinally without regard to case, so names that differ only in case reach the
    ''' same template.
    ''' </summary>
    Private sidebarTemplates As New Dictionary(Of String, Button)(StringComparer.OrdinalIgnoreCase)
    Private openCatName As String
#End Region
#Region "DB and Queries"

    Private cndcon As New SqlConnection
    Private cndcmd As New SqlCommand
#End Region
#Region "Concurrent Enterprise Database"
    Dim con20 As New SqlConnection
    Dim cmd20 As New SqlCommand
    Dim da20 As SqlDataAdapter
    Dim ds20 As DataSet
#End Region
#Region "Notification"
    Dim con21 As New SqlConnection
    Dim cmd21 As New SqlCommand
    Dim da21 As SqlDataAdapter
    Dim ds21 As DataSet
#End Region

#Region "Concurrent SysarexPOS Database"
    Dim con22 As New SqlConnection
    Dim cmd22 As New SqlCommand
    Dim da22 As SqlDataAdapter
#End Region

    Private Sub BufferSidebarPaint(sender As Object, e As EventArgs) Handles SideMenuePannel.HandleCreated
        BufferControlPaint(SideMenuePannel)
    End Sub

    Private Shared Sub BufferControlPaint(surface As Control)
        ' The call below needs real window handles, so nothing is done when nativeWindows is off.
        If Not nativeWindows Then Return
        Dim surfaceHandle As IntPtr = surface.Handle
        ' Reads the current value at index -20 and ORs in the flag, so bits already set are kept.
        ' For modernHome, reading Handle creates the handle if it does not exist yet.
        SetWindowLong(surfaceHandle, -20, GetWindowLong(surfaceHandle, -20) Or 33554432)
    End Sub

    Public Sub New()
        InitializeComponent()
        ' Returning right after InitializeComponent leaves the timer and workspace unset when the
        ' designer builds the form.
        If System.ComponentModel.LicenseManager.UsageMode = System.ComponentModel.LicenseUsageMode.Designtime Then Return
        dashboardRevealTimer = New Timer(components) With {.Interval = 120}
        classicNavigation = ReadClassicView()
        classicStatusBackColor = Panel1.BackColor
        ' Single throws unless the form has exactly one MdiClient, so the form must be an MDI
        ' container.
        navigationWorkspace = Me.Controls.OfType(Of MdiClient)().Single()
        UpdateStatusPanelColors()
        ' Hidden in both modes at first; ApplyNavigationView, called from OnLoad, reveals it for
        ' the modern view.
        SideMenuePannel.Visible = False
        MenuStrip1.Visible = classicNavigation
        SetClassicShortcuts(classicNavigation)
    End Sub

    Protected Overrides Sub OnLoad(e As EventArgs)
        If Me.DesignMode OrElse System.ComponentModel.LicenseManager.UsageMode = System.ComponentModel.LicenseUsageMode.Designtime Then Return
        ApplyBranchBackground()
        ' Base OnLoad raises Load, and its handlers may close the form, hence the disposal check
        ' before the view is applied.
        MyBase.OnLoad(e)
        If Me.IsDisposed OrElse Me.Disposing Then Return
        ApplyNavigationView(classicNavigation)
    End Sub

    Private Sub ApplyBranchBackground() Handles BackColorTxt.TextChanged
        If navigationWorkspace Is Nothing OrElse Me.DesignMode OrElse Me.Disposing OrElse Me.IsDisposed Then Return
        Dim colorName As String = BackColorTxt.Text.Trim()
        ' For example, "peach" gives PeachPuff and "Red" gives Red. An unknown name such as "Foo"
        ' gives an unknown color with alpha 0, so it falls back to Azure. The alpha test also
        ' rejects Transparent.
        Dim branchColor As Color = If(String.Equals(colorName, "Peach", StringComparison.OrdinalIgnoreCase), Color.PeachPuff, Color.FromName(colorName))
        If Not branchColor.IsKnownColor OrElse branchColor.A <> 255 Then branchColor = Color.Azure
        BackColor = branchColor
        navigationWorkspace.BackColor = branchColor
        ApplyClassicHomeBackground()
    End Sub

    Protected Overrides Sub OnFormClosing(e As FormClosingEventArgs)
        ' Set before the base call so that FormClosing handlers and activations during closing
        ' skip the dashboard sync. It is reset if any handler cancels.
        closingMainForm = True
        MyBase.OnFormClosing(e)
        closingMainForm = Not e.Cancel
    End Sub

    Private Shared Function ReadClassicView() As Boolean
        Try
            ' Any content other than "Modern" selects classic, ignoring case and surrounding
            ' whitespace. A missing or unreadable file also yields classic, but other exception
            ' types propagate.
            Return Not String.Equals(File.ReadAllText(navigationViewPath).Trim(), "Modern", StringComparison.OrdinalIgnoreCase)
        Catch ex As IOException
            Return True
        Catch ex As UnauthorizedAccessException
            Return True
        End Try
    End Function

    Private Sub SetClassicShortcuts(classic As Boolean)
        For Each shortcut As Button In New Button() {ShiftBtn, AccountsSummaryBtn, Button5, ZrptBtn, dailysummarybtn, Button4, Button3, Button14, CashBtn}
            shortcut.Visible = classic
        Next
        ' Panel3 is hidden when leaving classic but is never shown again here when classic
        ' returns.
        If Not classic Then Panel3.Visible = False
    End Sub

    Private Sub UpdateStatusPanelColors() Handles navigationWorkspace.BackColorChanged
        ' Classic keeps the saved status color with white labels, and modern follows the workspace
        ' color with black labels. This reruns whenever ApplyBranchBackground recolors the
        ' workspace.
        Panel1.BackColor = If(classicNavigation, classicStatusBackColor, navigationWorkspace.BackColor)
        For Each statusLabel As Label In Panel1.Controls.OfType(Of Label)()
            statusLabel.ForeColor = If(classicNavigation, Color.White, Color.Black)
        Next
    End Sub

    Private Sub PaintLockedBranch(sender As Object, e As PaintEventArgs) Handles branchlbl.Paint
        ' Draws a disabled label itself, only in modern mode, so it appears in its normal
        ' ForeColor instead of grey. NoPrefix keeps any "&" literal.
        If navigationWorkspace Is Nothing OrElse classicNavigation OrElse branchlbl.Enabled Then Return
        e.Graphics.Clear(Panel1.BackColor)
        TextRenderer.DrawText(e.Graphics, branchlbl.Text, branchlbl.Font, branchlbl.ClientRectangle, branchlbl.ForeColor, TextFormatFlags.NoPrefix Or TextFormatFlags.SingleLine)
    End Sub

    Private Sub PrepareClassicMenuItem(item As ToolStripItem)
        ' Items pinned with Never are switched to AsNeeded so they can move into the overflow
        ' instead of staying fixed on the strip.
        If TypeOf item Is ToolStripMenuItem AndAlso item.Overflow = ToolStripItemOverflow.Never Then item.Overflow = ToolStripItemOverflow.AsNeeded
    End Sub

    Private Sub ClassicItemAdded(sender As Object, e As ToolStripItemEventArgs) Handles MenuStrip1.ItemAdded
        ' Items added later while in classic mode get the same overflow change.
        If classicNavigation Then PrepareClassicMenuItem(e.Item)
    End Sub

    Private Sub ApplyNavigationView(classic As Boolean)
        ' Set first because UpdateStatusPanelColors and the dashboard methods read it.
        classicNavigation = classic
        Me.SuspendLayout()
        Try
            ' Restarted only in classic mode; while it runs, SyncDashboardVisibility refuses to
            ' show the dashboard.
            BackcolorTimer.Stop()
            UpdateStatusPanelColors()
            If classic Then
                SideMenuePannel.Visible = False
                CloseModernHome()
                UnbindSideMenu()
                For Each menuItem As ToolStripItem In MenuStrip1.Items
                    PrepareClassicMenuItem(menuItem)
                Next
                SetClassicShortcuts(True)
                MenuStrip1.Visible = True
                BackcolorTimer.Start()
            Else
                MenuStrip1.Visible = False
                SetClassicShortcuts(False)
                If classicHome IsNot Nothing Then
                    If Not classicHome.IsDisposed Then classicHome.Close()
                    classicHome = Nothing
                End If
                ' The side menu is bound only while sidebarTips is Nothing; the dashboard methods
                ' treat a non-Nothing value as a ready sidebar.
                If sidebarTips Is Nothing Then BindSideMenu()
                SideMenuePannel.Visible = True
            End If
        Finally
            ' In Finally so an exception in either branch cannot leave layout suspended.
            Me.ResumeLayout(True)
        End Try
        FitOpenTransaction()
        ' Queued after layout resumes so the first check sees the final workspace size.
        If Not classic Then QueueDashboardCheck(Me, EventArgs.Empty)
    End Sub

    Private Function DashboardHomeAvailable() As Boolean
        ' Home counts as available only while Dashboard is still a top-level item of MenuStrip1,
        ' Financial Status is still its child, and both are Available.
        Return DashBoardToolStripMenuItem.Owner Is MenuStrip1 AndAlso DashBoardToolStripMenuItem.Available AndAlso FinancialStatusDashboardToolStripMenuItem.OwnerItem Is DashBoardToolStripMenuItem AndAlso FinancialStatusDashboardToolStripMenuItem.Available
    End Function

    Private Sub UpdateDashboardAccess() Handles DashBoardToolStripMenuItem.AvailableChanged, DashBoardToolStripMenuItem.EnabledChanged, FinancialStatusDashboardToolStripMenuItem.AvailableChanged, FinancialStatusDashboardToolStripMenuItem.EnabledChanged
        If sidebarTips Is Nothing Then Return
        SideHomeButton.Visible = DashboardHomeAvailable()
        ' Enabled additionally requires the menu strip itself to be enabled, so a disabled strip
        ' also blocks Home.
        SideHomeButton.Enabled = MenuStrip1.Enabled AndAlso DashBoardToolStripMenuItem.Enabled AndAlso FinancialStatusDashboardToolStripMenuItem.Enabled
    End Sub

    Private Sub OpenDashboardHome() Handles SideHomeButton.Click
        ' Passing True brings an already visible but inactive or minimized dashboard forward. A
        ' hidden dashboard still waits for the reveal timer.
        SyncDashboardVisibility(True, False)
    End Sub

    Private Sub QueueDashboardCheck(sender As Object, e As EventArgs) Handles Me.MdiChildActivate
        ' A burst of activations collapses into one queued check. BeginInvoke needs a window
        ' handle, hence the IsHandleCreated test.
        If classicNavigation OrElse sidebarTips Is Nothing OrElse dashboardCheckQueued OrElse Me.Disposing OrElse Me.IsDisposed OrElse Not Me.IsHandleCreated Then Return
        dashboardCheckQueued = True
        Me.BeginInvoke(New MethodInvoker(Sub()
                                             ' Cleared before the sync so that an activation
                                             ' caused by the sync can queue a fresh check.
                                             dashboardCheckQueued = False
                                             SyncDashboardVisibility(False, False)
                                         End Sub))
    End Sub

    Private Sub CheckDashboardVisibility(sender As Object, e As EventArgs)
        SyncDashboardVisibility(False, False)
    End Sub

    Private Function HasOtherVisibleForm() As Boolean
        ' Any visible top-level form other than this one or the dashboard covers it.
        For Each openForm As Form In Application.OpenForms
            If openForm IsNot Me AndAlso openForm IsNot modernHome AndAlso openForm.Visible Then
                Return True
            End If
        Next
        If MdiChildren.Any(Function(child As Form) child IsNot modernHome AndAlso child.Visible) Then
            Return True
        End If
        ' The callback returns False at the first visible Form other than this one. That stops the
        ' enumeration and makes EnumThreadWindows return False, so the result is True. Windows
        ' that are not WinForms forms are passed over.
        Return nativeWindows AndAlso Not EnumThreadWindows(GetCurrentThreadId(), New ThreadWindowCallback(AddressOf ContinuePastBackgroundWindow), IntPtr.Zero)
    End Function

    Private Function ContinuePastBackgroundWindow(windowHandle As IntPtr, state As IntPtr) As Boolean
        Dim windowForm As Form = TryCast(Control.FromHandle(windowHandle), Form)
        ' Returning True lets enumeration continue past this window.
        Return windowForm Is Nothing OrElse windowForm Is Me OrElse Not windowForm.Visible
    End Function

    Private Sub RevealDashboard(sender As Object, e As EventArgs) Handles dashboardRevealTimer.Tick
        dashboardRevealTimer.Stop()
        SyncDashboardVisibility(False, True)
    End Sub

    Private Sub SyncDashboardVisibility(activateHome As Boolean, Optional workspaceSettled As Boolean = False)
        ' The updating flag blocks re-entry when hiding or showing the dashboard raises
        ' MdiChildActivate again.
        If classicNavigation OrElse sidebarTips Is Nothing OrElse closingMainForm OrElse updatingDashboardVisibility OrElse Me.IsDisposed OrElse Me.Disposing OrElse Not Me.Visible Then Return
        updatingDashboardVisibility = True
        Try
            If HasOtherVisibleForm() Then
                dashboardRevealTimer.Stop()
                If modernHome IsNot Nothing AndAlso modernHome.Visible Then modernHome.Hide()
                Return
            End If
            If BackcolorTimer.Enabled OrElse Not DashboardHomeAvailable() OrElse Not SideHomeButton.Enabled Then
                dashboardRevealTimer.Stop()
                Return
            End If
            ' Trace for a closed child: activation queues a check, the timer starts, and 120 ms
            ' later the tick calls this with workspaceSettled True. No other form is visible, so
            ' ShowModernHome runs. A running timer is not restarted, so repeated checks do not
            ' postpone the reveal.
            If modernHome IsNot Nothing AndAlso modernHome.Visible Then
                If activateHome AndAlso (modernHome.WindowState = FormWindowState.Minimized OrElse ActiveMdiChild IsNot modernHome) Then ShowModernHome()
            ElseIf workspaceSettled Then
                ShowModernHome()
            ElseIf Not dashboardRevealTimer.Enabled Then
                dashboardRevealTimer.Start()
            End If
        Finally
            updatingDashboardVisibility = False
        End Try
    End Sub

    Private Sub ShowModernHome()
        If modernHome Is Nothing OrElse modernHome.IsDisposed Then
            ' A disposed default instance is replaced by a fresh one when My.Forms is read again.
            modernHome = My.Forms.ModernDashboardFrm
            modernHome.MdiParent = Me
        End If
        Dim workspaceHandle As IntPtr = navigationWorkspace.Handle
        ' Message 11 is sent with 0 before the changes and with 1 in Finally, bracketing the show,
        ' activate and state changes.
        If nativeWindows Then SendMessage(workspaceHandle, 11, IntPtr.Zero, IntPtr.Zero)
        Try
            If modernHome.WindowState = FormWindowState.Minimized Then modernHome.WindowState = FormWindowState.Normal
            modernHome.Show()
            If ActiveMdiChild IsNot modernHome Then modernHome.Activate()
            ' A maximized child whose bounds do not match the workspace client area is restored to
            ' Normal.
            If modernHome.WindowState = FormWindowState.Maximized AndAlso modernHome.Bounds <> navigationWorkspace.ClientRectangle Then modernHome.WindowState = FormWindowState.Normal
            navigationWorkspace.PerformLayout()
            BufferControlPaint(modernHome)
        Finally
            ' The closing message goes only to the same handle that received the first one, in
            ' case the handle was recreated meanwhile.
            If nativeWindows AndAlso navigationWorkspace.IsHandleCreated AndAlso navigationWorkspace.Handle = workspaceHandle Then
                SendMessage(workspaceHandle, 11, New IntPtr(1), IntPtr.Zero)
                RedrawWindow(workspaceHandle, IntPtr.Zero, IntPtr.Zero, 1157UI)
            End If
        End Try
        UpdateHomeSelection()
    End Sub

    Private Sub CloseModernHome()
        dashboardRevealTimer.Stop()
        If modernHome Is Nothing Then Return
        If Not modernHome.IsDisposed Then modernHome.Close()
        ' Cleared so the next ShowModernHome creates a new dashboard.
        modernHome = Nothing
    End Sub

    ''' <summary>
    ''' Runs on every MDI child activation, alongside QueueDashboardCheck.
    ''' </summary>
    Private Sub UpdateHomeSelection() Handles Me.MdiChildActivate
        If classicNavigation OrElse sidebarTips Is Nothing Then Return
        If modernHome IsNot Nothing AndAlso ActiveMdiChild Is modernHome Then
            Dim previousCategory As Button = selectedCategory
            selectedCategory = SideHomeButton
            ' The previous category is repainted so its highlight clears once Home holds the
            ' selection.
            If previousCategory IsNot Nothing AndAlso sidebarEntries.ContainsKey(previousCategory) Then UpdateSidebarEntry(sidebarEntries(previousCategory))
        ElseIf selectedCategory Is SideHomeButton Then
            ' Only a Home selection is cleared; a selected sidebar category is left as it is.
            selectedCategory = Nothing
        End If
        SideHomeButton.Invalidate()
    End Sub

End Class
End Namespace
