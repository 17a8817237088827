' Sets up the counter-closing form's lifecycle: the constructor builds the designer controls,
' Dispose releases them, and fields hold paired SqlConnection and SqlCommand objects created with
' the form.
Imports System.Data.SqlClient

Partial Public Class CounterClossingFrm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Dim con250 As New SqlConnection()
    Dim cmd250 As New SqlCommand
    Dim con251 As New SqlConnection()
    Dim cmd251 As New SqlCommand
    Dim con252 As New SqlConnection()
    Dim cmd252 As New SqlCommand
    Dim con253 As New SqlConnection()
    Dim cmd253 As New SqlCommand
    Dim con254 As New SqlConnection()
    Dim cmd254 As New SqlCommand

    ''' <summary>
    ''' Each connection and command here is created empty; nothing in this file sets a connection
    ''' string or links a command to its connection.
    ''' </summary>
    Dim con As New SqlConnection()
    Dim cmd As New SqlCommand
    Dim con2 As New SqlConnection()
    Dim cmd2 As New SqlCommand
    Dim connectionAM As New SqlConnection
    Dim commandAM As New SqlCommand

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally makes sure the base form is disposed even if releasing the components
        ' throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
