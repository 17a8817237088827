Namespace Global.DordaFen
Partial Class StatementReconciliation
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Private con250 As New SqlClient.SqlConnection
    Private cmd250 As New SqlClient.SqlCommand
    Private con251 As New SqlClient.SqlConnection
    Private cmd251 As New SqlClient.SqlCommand
    Private con252 As New SqlClient.SqlConnection
    Private cmd252 As New SqlClient.SqlCommand
    Private con253 As New SqlClient.SqlConnection
    Private cmd253 As New SqlClient.SqlCommand
    Private con254 As New SqlClient.SqlConnection
    Private cmd254 As New SqlClient.SqlCommand


    'Connection Sqlcommon....
    Private con As New SqlClient.SqlConnection
    Private cmd As New SqlClient.SqlCommand
    Private con2 As New SqlClient.SqlConnection
    Private cmd2 As New SqlClient.SqlCommand

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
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
