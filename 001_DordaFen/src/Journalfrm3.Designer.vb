Partial Class Journalfrm3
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

    Dim connectionAM As New SqlClient.SqlConnection(MdiMainFrm.DTConText.Text + ";Persist Security Info=True")
    Dim con1 As New SqlClient.SqlConnection
    Private cmd1 As New SqlClient.SqlCommand
    Dim con2 As New SqlClient.SqlConnection()
    Private cmd2 As New SqlClient.SqlCommand
    Dim con3 As New SqlClient.SqlConnection
    Private cmd3 As New SqlClient.SqlCommand
    Dim con15 As New SqlClient.SqlConnection
    Private cmd15 As New SqlClient.SqlCommand
    Dim con16 As New SqlClient.SqlConnection()
    Private cmd16 As New SqlClient.SqlCommand
    Dim con23 As New SqlClient.SqlConnection()
    Private cmd23 As New SqlClient.SqlCommand
    Dim con6 As New SqlClient.SqlConnection()
    Private cmd6 As New SqlClient.SqlCommand
    Dim cndcon As New SqlClient.SqlConnection
    Private cndcmd As New SqlClient.SqlCommand
End Class
