Imports System.Data.SqlClient
Imports System.Drawing.Text

Partial Public Class BarcodeFrm3
    Inherits System.Windows.Forms.Form

    Dim con As New SqlConnection
    Dim cmd As New SqlCommand
    Dim con1 As New SqlConnection()
    Dim cmd1 As New SqlCommand()

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Skipped on the finalizer path, where disposing is False.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Sits in Finally so the base form is always disposed, even when disposing the
            ' component list throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

End Class
