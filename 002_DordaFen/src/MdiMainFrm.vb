' Holds the designer-declared controls and private state of the main MDI form, which builds a
' collapsible side navigation bar and can switch between a classic menu home and a modern
' dashboard home. The WithEvents fields let handlers elsewhere in the class attach with Handles
' clauses, and the private fields hold layout metrics, current selections and re-entrancy flags
' across those handlers. Implementing IMessageFilter lets an instance be added to the
' application's message loop to inspect messages before they are dispatched. The user32 and
' kernel32 imports give the class direct access to window styles, messages, repainting and the
' thread's own top-level windows.
Namespace Global.DordaFen
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class MdiMainFrm
    Inherits System.Windows.Forms.Form
    Implements IMessageFilter

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents E_InvoiceIsEnableTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SideHomeButton As System.Windows.Forms.Button
    Friend WithEvents SideHeaderPanel As System.Windows.Forms.Panel
    Friend WithEvents SideToggleButton As System.Windows.Forms.Button
    Friend WithEvents SideNavigationViewport As System.Windows.Forms.Panel
    Friend WithEvents SideNavigationPanel As System.Windows.Forms.Panel
    ''' <summary>
    ''' ModernViewButton is a ToolStripButton, unlike ClassicViewButton, so it has to sit on a
    ''' ToolStrip and cannot be parented to one of the sidebar panels.
    ''' </summary>
    Friend WithEvents ModernViewButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents SideLogoutRow As System.Windows.Forms.Panel
    Friend WithEvents ClassicViewButton As System.Windows.Forms.Button
    Friend WithEvents SideFooterPanel As System.Windows.Forms.Panel
    Friend WithEvents SideFooterRule As System.Windows.Forms.Label
    Friend WithEvents SideSwitchButton As System.Windows.Forms.Button
    Friend WithEvents SideLogoutButton As System.Windows.Forms.Button
    Friend WithEvents SideMenuePannel As System.Windows.Forms.Panel
    Friend WithEvents SideSettingsButton As System.Windows.Forms.Button
    Friend WithEvents SideHeadCreationButton As System.Windows.Forms.Button
    Friend WithEvents SideTransactionsButton As System.Windows.Forms.Button
    Friend WithEvents SideReportsButton As System.Windows.Forms.Button
    Friend WithEvents SideDashBoardButton As System.Windows.Forms.Button
    Friend WithEvents SideAnalysisButton As System.Windows.Forms.Button
    Friend WithEvents SideTAXButton As System.Windows.Forms.Button
    Friend WithEvents SideToolsButton As System.Windows.Forms.Button
    Friend WithEvents SideAccountsButton As System.Windows.Forms.Button
    Friend WithEvents SideAdministrationButton As System.Windows.Forms.Button
    Friend WithEvents SideSupportButton As System.Windows.Forms.Button
    Friend WithEvents SideRegistrationButton As System.Windows.Forms.Button
    Friend WithEvents SideSysarexStoreButton As System.Windows.Forms.Button
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents UsergroupLBL As System.Windows.Forms.Label

    ''' <summary>
    ''' Sidebar layout values are kept in fields so later resizing and compact-mode switches can
    ''' reuse the same measurements.
    ''' </summary>
    Private sidebarCommandFont As Font
    Private sidebarCategoryPadding As Padding
    Private sidebarTips As ToolTip
    Private selectedCategory As Button
    Private selectedCommand As Button
    Private sidebarCompact As Boolean
    Private sidebarWidth As Integer
    Private sidebarHomeWidth As Integer
    Private sidebarToggleWidth As Integer
    Private sidebarHeaderPadding As Padding
    Private sidebarHeaderHeight As Integer
    Private sidebarClassicWidth As Integer
    Private sidebarClassicCaption As String
    Private classicNavigation As Boolean
    ''' <summary>
    ''' Because it is ReadOnly, this color can be assigned only here or in a constructor, never by
    ''' later handlers.
    ''' </summary>
    Private ReadOnly classicStatusBackColor As Color
    ''' <summary>
    ''' The classic and modern home forms are held in separate typed fields, so each can keep its
    ''' own instance while the other is shown.
    ''' </summary>
    Private classicHome As MenueFrm
    Private modernHome As ModernDashboardFrm
    Private updatingDashboardVisibility As Boolean
    Private dashboardCheckQueued As Boolean
    Private closingMainForm As Boolean
    Private sidebarWheelRemainder As Double

    ''' <summary>
    ''' The W aliases bind to the Unicode entry points, and Declare marshals String arguments as
    ''' Unicode to match.
    ''' </summary>
    Private Declare Function GetWindowLong Lib "user32.dll" Alias "GetWindowLongW" (ByVal window As IntPtr, ByVal index As Integer) As Integer
    Private Declare Function SetWindowLong Lib "user32.dll" Alias "SetWindowLongW" (ByVal window As IntPtr, ByVal index As Integer, ByVal value As Integer) As Integer
    Private Declare Function SendMessage Lib "user32.dll" Alias "SendMessageW" (ByVal window As IntPtr, ByVal message As Integer, ByVal wParam As IntPtr, ByVal lParam As IntPtr) As IntPtr
    Private Declare Function RedrawWindow Lib "user32.dll" (ByVal window As IntPtr, ByVal updateRect As IntPtr, ByVal updateRegion As IntPtr, ByVal flags As UInteger) As Boolean
    ''' <summary>
    ''' EnumThreadWindows calls the callback delegate once for each top-level window of the given
    ''' thread, and stops when the callback returns False.
    ''' </summary>
    Private Declare Function EnumThreadWindows Lib "user32.dll" (ByVal threadId As UInteger, ByVal callback As ThreadWindowCallback, ByVal state As IntPtr) As Boolean
    Private Declare Function GetCurrentThreadId Lib "kernel32.dll" () As UInteger
End Class
End Namespace
