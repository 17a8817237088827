Partial Public Class RecPayPartyFrm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Private con1 As New System.Data.SqlClient.SqlConnection()
    Private cmd1 As New System.Data.SqlClient.SqlCommand()
    Private con2 As New System.Data.SqlClient.SqlConnection()
    Private cmd2 As New System.Data.SqlClient.SqlCommand()
    Private con3 As New System.Data.SqlClient.SqlConnection()
    Private cmd3 As New System.Data.SqlClient.SqlCommand()
    Private con4 As New System.Data.SqlClient.SqlConnection()
    Private cmd4 As New System.Data.SqlClient.SqlCommand()
    Private con5 As New System.Data.SqlClient.SqlConnection()
    Private cmd5 As New System.Data.SqlClient.SqlCommand()
    Private con6 As New System.Data.SqlClient.SqlConnection()
    Private cmd6 As New System.Data.SqlClient.SqlCommand()
    Private con7 As New System.Data.SqlClient.SqlConnection()
    Private cmd7 As New System.Data.SqlClient.SqlCommand()
    Private con As New System.Data.SqlClient.SqlConnection()
    Private cmd As New System.Data.SqlClient.SqlCommand()
    Private con15 As New System.Data.SqlClient.SqlConnection()
    Private cmd15 As New System.Data.SqlClient.SqlCommand()
    Private con16 As New System.Data.SqlClient.SqlConnection()
    Private cmd16 As New System.Data.SqlClient.SqlCommand()
    Private con23 As New System.Data.SqlClient.SqlConnection()
    Private cmd23 As New System.Data.SqlClient.SqlCommand()
    Private con18 As New System.Data.SqlClient.SqlConnection()
    Private cmd18 As New System.Data.SqlClient.SqlCommand()
    Private con19 As New System.Data.SqlClient.SqlConnection()
    Private cmd19 As New System.Data.SqlClient.SqlCommand()
    Private cndcon As New System.Data.SqlClient.SqlConnection()
    Private cndcmd As New System.Data.SqlClient.SqlCommand()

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
End Class
