Partial Class JournalAdvFrm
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
    Private connection3 As New System.Data.SqlClient.SqlConnection(My.Forms.MdiMainFrm.DTConText.Text & ";Persist Security Info=True")
    Private connection4 As New System.Data.SqlClient.SqlConnection(My.Forms.MdiMainFrm.DTConText.Text & ";Persist Security Info=True")
    Private connection5 As New System.Data.SqlClient.SqlConnection(My.Forms.MdiMainFrm.DTConText.Text & ";Persist Security Info=True")
    Private connectionAM As New System.Data.SqlClient.SqlConnection(My.Forms.MdiMainFrm.DTConText.Text & ";Persist Security Info=True")
    Private con1 As New System.Data.SqlClient.SqlConnection
    Private cmd1 As New System.Data.SqlClient.SqlCommand
    Private con2 As New System.Data.SqlClient.SqlConnection
    Private cmd2 As New System.Data.SqlClient.SqlCommand
    Private con3 As New System.Data.SqlClient.SqlConnection
    Private cmd3 As New System.Data.SqlClient.SqlCommand
    Private con15 As New System.Data.SqlClient.SqlConnection
    Private cmd15 As New System.Data.SqlClient.SqlCommand
    Private con16 As New System.Data.SqlClient.SqlConnection
    Private cmd16 As New System.Data.SqlClient.SqlCommand
    Private con23 As New System.Data.SqlClient.SqlConnection
    Private cmd23 As New System.Data.SqlClient.SqlCommand
    Private cndcon As New System.Data.SqlClient.SqlConnection
    Private cndcmd As New System.Data.SqlClient.SqlCommand
End Class
