Imports System.Data.SqlClient


Namespace Global.DordaFen
Partial Public Class NewPartyHead
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Private isLoading As Boolean = True
    Private connectionString As String = String.Empty
    Private partyCategory As String = String.Empty

    Private currentSeries As New SerialSettings()
    Private generatedIdPreview As String = String.Empty
    Private busyControls As New Dictionary(Of Control, Boolean)

    ''' <summary>
    ''' Shared, so the schema is built once for the class and every instance of this form sees the
    ''' same table.
    ''' </summary>
    Private Shared ReadOnly partySchema As DataTable = CreatePartySchema()
    Private lastGeneratedPartyCityLine As String = ""

    Public Sub New()
        InitializeComponent()
    End Sub

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are only disposed when called with disposing True.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' In Finally so the base form is still disposed even if disposing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
End Namespace
