' Partial part of a Windows Forms form that builds its controls in the constructor and frees its
' designer components on disposal. It also holds five connection/command pairs that are created
' with each form instance.
Imports System.Data.SqlClient
Partial Public Class NewProject
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Dim con As New SqlClient.SqlConnection
    Dim cmd As New SqlClient.SqlCommand


    Dim con2 As New SqlClient.SqlConnection
    Dim cmd2 As New SqlClient.SqlCommand

    Dim con23 As New SqlClient.SqlConnection
    Dim cmd23 As New SqlClient.SqlCommand

    Dim con16 As New SqlClient.SqlConnection
    Dim cmd16 As New SqlClient.SqlCommand

    Dim conpro As New SqlClient.SqlConnection
    Dim cmdpro As New SqlClient.SqlCommand

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are released only on an explicit dispose, and the Finally block still
            ' disposes the base form if that throws.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
