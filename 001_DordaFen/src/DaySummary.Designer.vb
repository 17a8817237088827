Partial Class DaySummary
    Inherits System.Windows.Forms.Form

    'Windows Form Designer generated code
    Private components As System.ComponentModel.IContainer
    Private con21 As New System.Data.SqlClient.SqlConnection
    Private cmd21 As New System.Data.SqlClient.SqlCommand
    Private conRT As New System.Data.SqlClient.SqlConnection
    Private cmdRT As New System.Data.SqlClient.SqlCommand

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then components.Dispose()
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
