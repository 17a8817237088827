' Sets up and tears down the reconciliation form and holds its state: an initialization flag that
' starts true, four filter strings that start empty, and a dictionary pairing data rows with
' voucher comparisons.
Imports System.ComponentModel

Namespace Global.DordaFen
Partial Public Class Inventory_Reconciliation
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Private isInitializing As Boolean = True
    Private ledgerBaseFilter As String = ""
    Private transactionBaseFilter As String = ""
    Private appliedLedgerFilter As String = ""
    Private appliedTransactionFilter As String = ""
    Private ReadOnly voucherRows As New Dictionary(Of DataRow, VoucherComparison)

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base form is disposed in Finally so it still runs if disposing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
End Namespace
