' Declares a Windows Forms form's controls and private state, including a schema table shared by
' every instance, and releases its component container when the form is disposed.
Namespace Global.DordaFen
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class EditPartyHead
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses bind event handlers to these controls, and assigning a new
    ''' control to a field moves those handlers to it.
    ''' </summary>
    Friend WithEvents StreetTXT As TextBox
    Friend WithEvents CRTxt As TextBox
    Friend WithEvents Button16 As Button
    Friend WithEvents Button23 As Button
    Friend WithEvents Button24 As Button
    Friend WithEvents Button21 As Button
    Friend WithEvents Button22 As Button
    Friend WithEvents Button20 As Button
    Friend WithEvents Button19 As Button
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents CreditLimitApplicableChk As CheckBox
    Friend WithEvents PreviousBtn1 As Button
    Friend WithEvents NextBtn2 As Button
    Friend WithEvents TabPage3 As TabPage
    Friend WithEvents PreviousBtn2 As Button
    Friend WithEvents Button17 As Button
    Friend WithEvents PartyCategoryCmb As ComboBox
    Friend WithEvents CountryTxt As TextBox
    Friend WithEvents Button9 As Button

    Private Const DatabaseTimeout As Integer = 60
    Private isSaving As Boolean
    Private partyId As Integer
    Private originalValues As Dictionary(Of String, Object)
    Private drag As Boolean
    Private mousex As Integer
    Private mousey As Integer
    Private addressFieldsReady As Boolean
    ''' <summary>
    ''' A Shared ReadOnly field is initialized once for the type, so every instance of this form
    ''' uses the same table.
    ''' </summary>
    Private Shared ReadOnly partySchema As DataTable = CreatePartySchema()

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base cleanup run even if disposing the components throws.
        Try
            ' Components are released only on explicit disposal, where disposing is True, and only
            ' if a container was ever created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
End Namespace
