' Gives the report form its constructor and a per-instance sort-field string.
Imports Microsoft.ReportingServices.RdlExpressions.ExpressionHostObjectModel
Imports Microsoft.Reporting.WinForms

Namespace Global.DordaFen
Partial Public Class InventoryValueReport
    Inherits System.Windows.Forms.Form

#Region "Tracking"

#Region "Tracking_Variables"
    ''' <summary>
    ''' Starts empty, not Nothing.
    ''' </summary>
    Dim inventorySortField As String = String.Empty

#End Region

#End Region

    ''' <summary>
    ''' Builds the designer-defined controls.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
End Namespace
