' Cleans up the report form: on a managed dispose it resets the inventoryTrackingInitialized flag
' and disposes the designer component container, then always runs the base Form dispose. It also
' holds a shared list of cost and profit field names.
Imports System.ComponentModel
Imports Microsoft.Reporting.WinForms

Namespace Global.DordaFen
Partial Public Class InventoryValueReport
    Inherits System.Windows.Forms.Form

    '---------------------------------------------------------------------------
    'Required by the Windows Form Designer
    '---------------------------------------------------------------------------

    ' ---- Column for showing Total Cost --------------------------------------

    Private Shared ReadOnly FocCostFields() As String =
        {"MTotalCost", "MCostRate", "MProfitPerQty", "MProfitTotal",
         "MProfitPer", "MFreePandL", "MNetCosting", "MCoxtPlusTax",
         "MAverageCost", "MAverageCostTotal"}

    '---------------------------------------------------------------------------
    'Form overrides dispose to clean up the component list.
    '---------------------------------------------------------------------------
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing Then
                ' The flag is reset only when disposing is True, so a finalizer-driven call leaves
                ' it as it was.
                inventoryTrackingInitialized = False
            End If
            ' components is Nothing when the designer created no components, so this check
            ' prevents a null dereference.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' This runs in Finally, so the base Form still disposes even if the flag reset or
            ' component disposal throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
End Namespace
