' Holds the dashboard form's shared palette and label sets, its per-instance view state, and the
' constructor and disposal logic that build the designer-made controls and later release them.
Namespace Global.DordaFen
Partial Public Class ModernDashboardFrm
    Inherits System.Windows.Forms.Form

    Private Shared ReadOnly Brand As Color = Color.FromArgb(88, 15, 55)
    Private Shared ReadOnly MutedText As Color = Color.FromArgb(112, 101, 109)
    Friend Shared ReadOnly PaymentKinds() As String = {"Cash", "Bank", "Credit"}
    ''' <summary>
    ''' Five ageing band labels, indexed 0 to 4.
    ''' </summary>
    Private Shared ReadOnly StatementBandNames() As String = {
        "0–30 days",
        "31–60 days",
        "61–90 days",
        "91–120 days",
        "Over 120 days"
    }

    Private plotInk As Color = Color.FromArgb(40, 33, 39)
    ''' <summary>
    ''' The plot colours start from the shared palette but are per-instance fields, so one form can
    ''' change them without affecting another form.
    ''' </summary>
    Private plotMuted As Color = MutedText
    Private plotAccent As Color = Brand
    Private plotLine As Color = Color.FromArgb(228, 217, 224)
    Private ReadOnly expandedKinds As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
    Private ReadOnly metricFonts As New Dictionary(Of Label, Font)()
    Private visibleStatementAccounts As New List(Of StatementAccount)()
    Private visibleStatementBills As New List(Of StatementBill)()
    ''' <summary>
    ''' The starting value of -1 lies outside the 0 to 4 index range of StatementBandNames.
    ''' </summary>
    Private statementAgeBand As Integer = -1
    Private ReadOnly statementSummaryHeights As New Dictionary(Of Integer, Single)()
    ''' <summary>
    ''' Keys compare ignoring case, so "North" and "NORTH" reach the same entry.
    ''' </summary>
    Private branchIds As New Dictionary(Of String, Integer)(StringComparer.OrdinalIgnoreCase)
    Private branchFormats As New Dictionary(Of String, Tuple(Of String, Integer))(StringComparer.OrdinalIgnoreCase)

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure base disposal still runs if disposing the components
        ' throws.
        Try
            ' Components are released only on explicit disposal, not during finalization.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer

End Class
End Namespace
