' Declares the designer side of a Windows Forms dashboard: grid columns and a logo picture box
' exposed WithEvents, plus private state for a reporting date range, payment rows, account
' statements, a sales chart and the session. Two separate CancellationTokenSource fields let the
' general request and the statement request be cancelled independently.
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports System.Threading
Imports System.Web.Script.Serialization

Namespace Global.DordaFen
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class ModernDashboardFrm
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    '--- Payment Mode Report tab ---

    '--- Account Statements tab ---

    '--- Page content (header + filters) ---

    '--- KPI cards ---

    Friend WithEvents PaymentReturnsColumn As DataGridViewTextBoxColumn
    Friend WithEvents PaymentNetSalesColumn As DataGridViewTextBoxColumn

    Friend WithEvents logopnl As PictureBox

#Region "Fields"
    Private startDay As Date
    Private endDay As Date
    Private ready As Boolean
    Private updatingControls As Boolean
    Private request As CancellationTokenSource
    Private moneySymbol As String
    Private numberPattern As String

    Private paymentRows As List(Of PaymentRow)

    Private statementRequest As CancellationTokenSource
    Private availableStatementChoices As StatementChoices
    Private currentStatement As StatementReport
    Private detailStatementAccount As StatementAccount
    ''' <summary>
    ''' Nullable, so Nothing can mean no band, distinct from band zero.
    ''' </summary>
    Private detailStatementBand As Integer?
    Private showingStatementBills As Boolean
    Private statementIsSupplier As Boolean
    Private appliedStatementCaption As String
    ''' <summary>
    ''' Fixed wording on how statement balances are built; being Const, it cannot change at run
    ''' time.
    ''' </summary>
    Private Const StatementBasis As String = "Unsettled bills aged by voucher date. Sales Return, Purchase Return and Journal are excluded. Balances use the saved settlement amounts."
    Private visualReport As SummaryData
    Private visualStart As Date
    Private visualEnd As Date
    Private chartOffset As Integer
    Private bestSaleDate As Date
    Private chartLow As Decimal
    Private chartHigh As Decimal
    ''' <summary>
    ''' Nullable because Date has no null value, so Nothing can stand for no selection.
    ''' </summary>
    Private selectedSaleDate As Date?
    Private loadedStatementSession As StatementChoices
    Private DashboardMaySelectAll As Boolean

#End Region

#Region "Session"
    Private sessionUser As String
    Private sessionBranch As String
    Private sessionConnection As String

#End Region

End Class
End Namespace
