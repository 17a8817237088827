Partial Class Login02
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Private con128 As New SqlClient.SqlConnection()
    Private cmd128 As New SqlClient.SqlCommand()
    Private con129 As New SqlClient.SqlConnection()
    Private cmd129 As New SqlClient.SqlCommand()
    Private con130 As New SqlClient.SqlConnection()
    Private cmd130 As New SqlClient.SqlCommand()
    Private con131 As New SqlClient.SqlConnection()
    Private cmd131 As New SqlClient.SqlCommand()
    Private con132 As New SqlClient.SqlConnection()
    Private cmd132 As New SqlClient.SqlCommand()
    Private cndcon As New SqlClient.SqlConnection()
    Private cndcmd As New SqlClient.SqlCommand()
End Class
