Partial Class PandL
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(disposing As Boolean)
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

    Private con260 As New SqlClient.SqlConnection()
    Private cmd260 As New SqlClient.SqlCommand()
    Private con261 As New SqlClient.SqlConnection()
    Private cmd261 As New SqlClient.SqlCommand()
    Private con250 As New SqlClient.SqlConnection()
    Private cmd250 As New SqlClient.SqlCommand()
    Private con250o As New SqlClient.SqlConnection()
    Private cmd250o As New SqlClient.SqlCommand()
    Private con251 As New SqlClient.SqlConnection()
    Private cmd251 As New SqlClient.SqlCommand()
    Private con251o As New SqlClient.SqlConnection()
    Private cmd251o As New SqlClient.SqlCommand()
    Private con252 As New SqlClient.SqlConnection()
    Private cmd252 As New SqlClient.SqlCommand()
    Private con252o As New SqlClient.SqlConnection()
    Private cmd252o As New SqlClient.SqlCommand()
    Private con253 As New SqlClient.SqlConnection()
    Private cmd253 As New SqlClient.SqlCommand()
    Private con253o As New SqlClient.SqlConnection()
    Private cmd253o As New SqlClient.SqlCommand()
    Private con254 As New SqlClient.SqlConnection()
    Private cmd254 As New SqlClient.SqlCommand()
    Private con254o As New SqlClient.SqlConnection()
    Private cmd254o As New SqlClient.SqlCommand()
End Class
