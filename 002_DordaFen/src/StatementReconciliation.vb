' Declares one part of the StatementReconciliation form: WithEvents fields for labels, a text box,
' a button and a panel, plus private fields for a drag flag, mouse coordinates, two totals flags
' and a saved cell edit. Being Partial, it shares these fields with the other parts of the class.
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports Microsoft.Reporting.WinForms
Imports System.Drawing.Printing

Namespace Global.DordaFen
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class StatementReconciliation
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Friend WithEvents Label18 As Label
    ''' <summary>
    ''' WithEvents lets any part of this partial class attach handlers to these controls with
    ''' Handles clauses.
    ''' </summary>
    Friend WithEvents ClearedCreditsTicked As Label
    Friend WithEvents Label20 As Label
    Friend WithEvents ClearedDebitsTicked As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents ERPClosingBalance As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents TotalERPCredits As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents TotalERPDebits As Label
    Friend WithEvents lbl As Label
    Friend WithEvents ERPOpeningBalance As Label
    ''' <summary>
    ''' This is the only text box declared here.
    ''' </summary>
    Friend WithEvents ActualBankStatementBalance As TextBox
    Friend WithEvents Label15 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents Difference As Label
    Friend WithEvents ReconcleAllBtn As Button
    Friend WithEvents Label10 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents pdcLBL As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents bal As Label
    Friend WithEvents openingg As Label
    Friend WithEvents totalcr As Label
    Friend WithEvents totaldr As Label
    Friend WithEvents Panel14 As Panel
    Friend WithEvents Label13 As Label

    ''' <summary>
    ''' It has no initialiser, so it starts False.
    ''' </summary>
    Dim drag As Boolean

    ''' <summary>
    ''' Both coordinates start at 0 until assigned.
    ''' </summary>
    Dim mousex As Integer
    Dim mousey As Integer
    ''' <summary>
    ''' Both flags start False because neither has an initialiser.
    ''' </summary>
    Private reconciliationTotalsReady As Boolean
    Private reconciliationTotalsRefreshPending As Boolean
    ''' <summary>
    ''' All three start as Nothing, and the Object fields can hold a cell value of any type.
    ''' </summary>
    Private descriptionEditCell As DataGridViewCell
    Private descriptionOriginalValue As Object
    Private descriptionEditLedgerID As Object
End Class
End Namespace
