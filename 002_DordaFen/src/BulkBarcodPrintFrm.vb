' Holds the print form's shared state, a separate transactions table and flags keyed by control,
' while the constructor builds the designer controls and Dispose releases them.
Imports System.Drawing.Printing
Imports QRCoder
Imports System.Drawing.Text


Namespace Global.DordaFen
Partial Public Class BulkBarcodPrintFrm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ' Use a separate DataTable for transactional printing data.
    Private ReadOnly printTransactions As New DordaFenDBDataSet.TransactionsTBLDataTable
    Private voucherLoadingReady As Boolean = False
    Private restoringPrintSelections As Boolean = True
    Private ReadOnly printControlStates As New Dictionary(Of Control, Boolean)

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are released only on explicit disposal, and the container may be Nothing
            ' when no designer components exist.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Finally runs the base form's disposal even if releasing components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
End Namespace
