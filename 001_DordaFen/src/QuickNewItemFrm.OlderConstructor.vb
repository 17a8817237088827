' Sets up the form's shift and caps flags and several SqlConnection and SqlCommand field pairs,
' each created empty when the form is built. The constructor only runs the designer setup, and
' Dispose releases the designer component list before the base form cleanup.
Imports System.Data.SqlClient
Imports System.Drawing.Imaging

Partial Public Class QuickNewItemFrm
    Inherits System.Windows.Forms.Form

    Private ShiftEnabled As Boolean = False
    Private CapsEnabled As Boolean = False
    Dim conu As New SqlConnection
    Dim cmdu As New SqlCommand

    Dim con As New SqlConnection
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
    Dim conc As New SqlConnection
    Dim cmdc As New SqlCommand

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
            ' Calling this inside Finally means the base form cleanup still runs even if disposing
            ' the component list throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
