' Declares the form's database connection and command fields, its constructor and its cleanup; the
' fields are created with the form, and the constructor then builds the designer controls before
' the form is used.
Namespace Global.DordaFen
Partial Public Class QuickNewItemFrm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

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

    ''' <summary>
    ''' InitializeComponent must run before any control on the form is touched.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' components stays Nothing when the designer added no components.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Being in Finally, base cleanup still runs if components.Dispose throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
End Namespace
