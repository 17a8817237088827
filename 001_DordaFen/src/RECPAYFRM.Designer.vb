Partial Class RecPayFrm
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

    Private con1 As New SqlClient.SqlConnection
    Private cmd1 As New SqlClient.SqlCommand
    Private con2 As New SqlClient.SqlConnection
    Private cmd2 As New SqlClient.SqlCommand
    Private con3 As New SqlClient.SqlConnection
    Private cmd3 As New SqlClient.SqlCommand
    Private con4 As New SqlClient.SqlConnection
    Private cmd4 As New SqlClient.SqlCommand
    Private con5 As New SqlClient.SqlConnection
    Private cmd5 As New SqlClient.SqlCommand
    Private con6 As New SqlClient.SqlConnection
    Private cmd6 As New SqlClient.SqlCommand
    Private con7 As New SqlClient.SqlConnection
    Private cmd7 As New SqlClient.SqlCommand

    Private con As New SqlClient.SqlConnection
    Private cmd As New SqlClient.SqlCommand
    Private con15 As New SqlClient.SqlConnection
    Private cmd15 As New SqlClient.SqlCommand

    Private con16 As New SqlClient.SqlConnection
    Private cmd16 As New SqlClient.SqlCommand

    Private con23 As New SqlClient.SqlConnection
    Private cmd23 As New SqlClient.SqlCommand


    Private cmd18 As New SqlClient.SqlCommand
    Private cmd19 As New SqlClient.SqlCommand

    Private cndcon As New SqlClient.SqlConnection
    Private cndcmd As New SqlClient.SqlCommand

End Class
