' Builds the NewProperty form's controls on construction, disposes its component list before the
' base form, and keeps seven SQL connection and command pairs as fields.
Imports System.Data.SqlClient
Imports Microsoft.VisualBasic.PowerPacks


Partial Public Class NewProperty
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally ensures the base form is disposed even if releasing the components throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer

    Dim con As New SqlConnection
    ''' <summary>
    ''' Each pair starts empty, with no connection string or command text set here.
    ''' </summary>
    Dim cmd As New SqlCommand

    Dim con2 As New SqlConnection
    Dim cmd2 As New SqlCommand

    Dim con3 As New SqlConnection
    Dim cmd3 As New SqlCommand

    Dim con31 As New SqlConnection
    Dim cmd31 As New SqlCommand

    Dim con21 As New SqlConnection
    Dim cmd21 As New SqlCommand

    Dim con372 As New SqlConnection
    Dim cmd372 As New SqlCommand

    Dim con373 As New SqlConnection
    Dim cmd373 As New SqlCommand
End Class
