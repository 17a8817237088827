Partial Class NewItemFrm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Private conu As New System.Data.SqlClient.SqlConnection
    Private cmdu As New System.Data.SqlClient.SqlCommand

    Private con As New System.Data.SqlClient.SqlConnection
    Private cmd As New System.Data.SqlClient.SqlCommand
    Private con2 As New System.Data.SqlClient.SqlConnection
    Private cmd2 As New System.Data.SqlClient.SqlCommand
    Private con3 As New System.Data.SqlClient.SqlConnection
    Private cmd3 As New System.Data.SqlClient.SqlCommand
    Private con31 As New System.Data.SqlClient.SqlConnection
    Private cmd31 As New System.Data.SqlClient.SqlCommand
    Private con21 As New System.Data.SqlClient.SqlConnection
    Private cmd21 As New System.Data.SqlClient.SqlCommand
    Private con372 As New System.Data.SqlClient.SqlConnection
    Private cmd372 As New System.Data.SqlClient.SqlCommand
    Private con373 As New System.Data.SqlClient.SqlConnection
    Private cmd373 As New System.Data.SqlClient.SqlCommand


    Private conc As New System.Data.SqlClient.SqlConnection
    Private cmdc As New System.Data.SqlClient.SqlCommand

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
