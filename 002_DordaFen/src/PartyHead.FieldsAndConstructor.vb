' Holds the party form's per-instance state (connection and category strings, a number display
' format, the selected identity, a permissions object and a map of controls to flags) and a shared
' set of built-in party names, and releases designer components when the form is disposed.
Namespace Global.DordaFen
Partial Public Class PartyHead
    Inherits System.Windows.Forms.Form

#Region "Class Fields"

    Private connectionString As String = String.Empty
    Private partyCategory As String = String.Empty

    ''' <summary>
    ''' Custom numeric format with up to three decimals and no trailing zeros, so 2.5 shows as "2.5"
    ''' and 1.23456 as "1.235".
    ''' </summary>
    Private displayFormat As String = "0.###"
    Private selectedIdentity As String = String.Empty

    Private permissions As New PartyPermissions()

    Private ReadOnly busyControls As New Dictionary(Of Control, Boolean)()
    ''' <summary>
    ''' The ordinal ignore-case comparer makes "cash" and "CASH" both match "Cash".
    ''' </summary>
    Private Shared ReadOnly DefaultParties As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {
    "Cash", "Bank", "Purchase", "Purchase Return", "Sales", "Sales Return",
    "Discount", "Round Off", "Opening",
    "Employee", "Customer", "Supplier",
    "Other Expenses", "Other Incomes"
}

#End Region

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally runs the base disposal even if releasing the components throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
End Namespace
