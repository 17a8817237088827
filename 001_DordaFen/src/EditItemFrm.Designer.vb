Partial Class EditItemFrm
    Inherits System.Windows.Forms.Form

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
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Private con23 As SqlClient.SqlConnection = New SqlClient.SqlConnection()
    Private cmd23 As SqlClient.SqlCommand = New SqlClient.SqlCommand()
    Private con As SqlClient.SqlConnection = New SqlClient.SqlConnection()
    Private cmd As SqlClient.SqlCommand = New SqlClient.SqlCommand()
    Private con21 As SqlClient.SqlConnection = New SqlClient.SqlConnection()
    Private cmd21 As SqlClient.SqlCommand = New SqlClient.SqlCommand()
    Private con2 As SqlClient.SqlConnection = New SqlClient.SqlConnection()
    Private cmd2 As SqlClient.SqlCommand = New SqlClient.SqlCommand()
    Private con3 As SqlClient.SqlConnection = New SqlClient.SqlConnection()
    Private cmd3 As SqlClient.SqlCommand = New SqlClient.SqlCommand()
    Private con31 As SqlClient.SqlConnection = New SqlClient.SqlConnection()
    Private cmd31 As SqlClient.SqlCommand = New SqlClient.SqlCommand()
End Class
