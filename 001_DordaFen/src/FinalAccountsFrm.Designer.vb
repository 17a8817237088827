Partial Class FinalAccountsFrm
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

    Private Con250 As New SqlClient.SqlConnection
    Private cmd250 As New SqlClient.SqlCommand
    Private Con251 As New SqlClient.SqlConnection
    Private cmd251 As New SqlClient.SqlCommand
    Private Con252 As New SqlClient.SqlConnection
    Private cmd252 As New SqlClient.SqlCommand
    Private Con253 As New SqlClient.SqlConnection
    Private cmd253 As New SqlClient.SqlCommand
    Private Con254 As New SqlClient.SqlConnection
    Private cmd254 As New SqlClient.SqlCommand
    Private con As New SqlClient.SqlConnection
    Private cmd As New SqlClient.SqlCommand
    Private Con21 As New SqlClient.SqlConnection
    Private cmd21 As New SqlClient.SqlCommand
End Class
