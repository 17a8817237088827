Partial Class AccountsSummaryFrm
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

    Dim con As New SqlClient.SqlConnection

    Dim cmd As New SqlClient.SqlCommand

    Dim con2 As New SqlClient.SqlConnection
    Dim cmd2 As New SqlClient.SqlCommand
End Class
