' Holds the form-level fields of a Windows Forms window that shows Z report records in a
' DataGridView: a tab page, a label, two buttons, two sets of text columns, a SQL Server
' connection and command, and drag-tracking state. Only conRT has an initializer here; the other
' fields stay Nothing or their type default until assigned. The imported printing, reporting, QR
' code and barcode namespaces let any member of the class use their types without qualification.
Imports System.Drawing.Printing
Imports System.Data.SqlClient
Imports Microsoft.Reporting.WinForms
Imports QRCoder
Imports zxing

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class ZReportFrm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' A method whose Handles clause names one of these WithEvents fields receives that control's
    ''' events, and assigning a different control to the field moves the handler to it.
    ''' </summary>
    Friend WithEvents TabPage3 As TabPage
    Friend WithEvents Label2 As Label
    Friend WithEvents Button6 As Button
    Friend WithEvents Button5 As Button
    ''' <summary>
    ''' These eleven columns repeat a subset of the bound columns below: date, user, shift, branch,
    ''' opening and closing times and saves, collections and variations.
    ''' </summary>
    Friend WithEvents Zdate As DataGridViewTextBoxColumn
    Friend WithEvents ZUser As DataGridViewTextBoxColumn
    Friend WithEvents ZShift As DataGridViewTextBoxColumn
    Friend WithEvents ZBranch As DataGridViewTextBoxColumn
    Friend WithEvents ZOpeningTime As DataGridViewTextBoxColumn
    Friend WithEvents ZClosingTime As DataGridViewTextBoxColumn
    Friend WithEvents ZCollectionSys As DataGridViewTextBoxColumn
    Friend WithEvents ZCollectionCounted As DataGridViewTextBoxColumn
    Friend WithEvents ZVariations As DataGridViewTextBoxColumn
    Friend WithEvents ZOpeningSave As DataGridViewTextBoxColumn
    Friend WithEvents ZClosingSave As DataGridViewTextBoxColumn
    ''' <summary>
    ''' These bound columns read their values through DataPropertyName. Renaming a dataset column
    ''' leaves the matching grid column empty without raising an error.
    ''' </summary>
    Friend WithEvents ZIDDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents ZdateDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents ZUserDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents ZShiftDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents ZOpeningCashDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents ZOpeningBankDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents ZOpeningSaveDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents ZClosingCashDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents ZClosingBankDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents ZClosingSaveDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents ZCashSalesDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents ZCashReturnDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents ZNetCashSalesDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents ZNetCashDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents ZBankSalesDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents ZBankReturnDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents ZNetBankSalesDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents ZNetBankDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents ZCollectionSysDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents ZCollectionCountedDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents ZVariationsDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents ZBranchDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents ZOpeningTimeDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents ZClosingTimeDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    ''' <summary>
    ''' ZClosingdate is a column separate from Zdate, so it can show a different value from the
    ''' report date column.
    ''' </summary>
    Friend WithEvents ZClosingdateDataGridViewTextBoxColumn As DataGridViewTextBoxColumn

    ''' <summary>
    ''' cmdRT has no initializer; SummaryBTN_Click makes it from conRT before each update.
    ''' </summary>
    Private conRT As New SqlConnection
    ''' <summary>
    ''' conRT has an empty ConnectionString until one is assigned, and SqlConnection.Open throws
    ''' InvalidOperationException in that state.
    ''' </summary>
    Private cmdRT As SqlCommand

    ''' <summary>
    ''' drag starts as False, and mousex and mousey start at 0, the Boolean and Integer defaults.
    ''' Nothing here gives them other values.
    ''' </summary>
    Private drag As Boolean
    ''' <summary>
    ''' These are instance fields, so each open ZReportFrm keeps its own drag flag and mouse
    ''' offsets.
    ''' </summary>
    Private mousex As Integer
    Private mousey As Integer

End Class
