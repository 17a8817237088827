' Declares the controls and private state of a Windows Forms form that sets a ledger section
' against a transaction section. It holds grid text columns, two TableLayoutPanels of caption and
' value labels for counts, totals and net figures, and the layout panels, buttons and tooltip
' around them. It also holds a voucher-type filter expression and a set of flags, plus a panel
' share value. The imported TableAdapters namespace lets the class name that data set's adapters
' without qualifying them.
Imports System.ComponentModel
Imports DordaFen.DordaFenDBDataSetTableAdapters

Namespace Global.DordaFen
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class Inventory_Reconciliation
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The numbered text columns keep their designer names, while InValue and OutValue are named
    ''' for the inward and outward value columns.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn37 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn38 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn88 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents InValue As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OutValue As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Holds four caption/value label pairs on the ledger side: voucher count, total debit, total
    ''' credit and net.
    ''' </summary>
    Friend WithEvents LedgerTotalsPanel As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents LedgerVoucherCountCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents LedgerVoucherCountValueLabel As System.Windows.Forms.Label
    Friend WithEvents TotalDebitCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents TotalDebitValueLabel As System.Windows.Forms.Label
    Friend WithEvents TotalCreditCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents TotalCreditValueLabel As System.Windows.Forms.Label
    Friend WithEvents LedgerNetCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents LedgerNetValueLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' Holds four caption/value label pairs on the transaction side: voucher count, value in, value
    ''' out and net.
    ''' </summary>
    Friend WithEvents TransactionTotalsPanel As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TransactionVoucherCountCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents TransactionVoucherCountValueLabel As System.Windows.Forms.Label
    Friend WithEvents TotalValueInCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents TotalValueInLabel As System.Windows.Forms.Label
    Friend WithEvents TotalValueOutCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents TotalValueOutLabel As System.Windows.Forms.Label
    Friend WithEvents TransactionNetCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents TransactionNetValueLabel As System.Windows.Forms.Label
    Friend WithEvents totalsToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents ResultsLayout As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents LedgerSectionLabel As System.Windows.Forms.Label
    Friend WithEvents TransactionSectionLabel As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents CloseBtn As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents MoveLbl As System.Windows.Forms.Label

    ''' <summary>
    ''' Rows whose voucher type is null count as an empty string here, so they fall outside the list
    ''' instead of failing the comparison. Surrounding spaces are trimmed before matching. Any other
    ''' spelling of a type is left out, so a new inventory voucher type has to be added to this list
    ''' to be included.
    ''' </summary>
    Private Const InventoryVoucherTypeFilter As String = "TRIM(ISNULL([MVoucherType], '')) IN ('Sales', 'Sales Return', 'Purchase', 'Purchase Return', 'Stock Transfer', 'Opening Stock', 'Stock Adjustment IN', 'Stock Adjustment OUT', 'Physical Stock')"

    ''' <summary>
    ''' These are Boolean fields with no initializer, so each one starts as False when the form is
    ''' constructed.
    ''' </summary>
    Private branchesLoaded As Boolean
    Private isRefreshing As Boolean
    Private isUpdatingComparison As Boolean
    Private statusIsError As Boolean
    Private totalsInitialized As Boolean
    Private gridLayoutReady As Boolean
    Private isAdjustingGridLayout As Boolean
    ''' <summary>
    ''' This is a Double with no initializer, so it reads 0.0 until it is assigned.
    ''' </summary>
    Private ledgerPanelShare As Double

End Class
End Namespace
