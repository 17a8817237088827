' Declares the controls and state of a Windows Forms form that shows two report viewers, a
' tracking grid and company details; the constructor builds the controls through
' InitializeComponent, and Dispose releases the component container before the base form. Nothing
' shown reads or writes the name arrays, the pending flag or the stored report values.
Namespace Global.DordaFen
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class AgingAnalysisFrm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ComLogoPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents ComAddressTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ComNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents HomeBtn As System.Windows.Forms.Button
    Friend WithEvents TrackBtn As System.Windows.Forms.Button
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TrackingGrid As System.Windows.Forms.DataGridView
    Friend WithEvents TrackingHeading As System.Windows.Forms.Label
    Friend WithEvents TrackingTotal As System.Windows.Forms.Label
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents ReportViewer2 As Microsoft.Reporting.WinForms.ReportViewer

    Private Const BillAmountCaption As String = "Bill Amount"

    ''' <summary>
    ''' Six column names in a fixed order: the first is the statement balance, and the other five
    ''' line up one to one with the five entries of agingBandLabels.
    ''' </summary>
    Private ReadOnly totalFields As String() = New String() {
        "LedStatementBalance",
        "Days0to30",
        "Days31to60",
        "Days61to90",
        "Days91to120",
        "Over120Days"
    }

    ''' <summary>
    ''' Starts as False, the Boolean default.
    ''' </summary>
    Private totalsUpdatePending As Boolean

    ''' <summary>
    ''' Nullable, so Nothing can mean no report date is held; it starts as Nothing.
    ''' </summary>
    Private generatedReportAsOf As Nullable(Of Date)
    Private generatedReportFilters As String
    Private generatedBills As DataView

    Private ReadOnly agingBandLabels As String() = New String() {
        "0-30 days",
        "31-60 days",
        "61-90 days",
        "91-120 days",
        "Over 120 days"
    }

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' components can be Nothing, so it is checked first, and it is released only on an
            ' explicit disposing call.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' In Finally so the base form is still disposed if releasing the components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
End Namespace
