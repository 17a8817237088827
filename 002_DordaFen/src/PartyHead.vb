' Declares the fields of a Windows Forms form: its controls, menu items, a timer and grid columns,
' plus private flags and counters shared by the class's methods. Controls are declared WithEvents
' so methods can attach to their events with Handles clauses. Because the class is Partial, these
' declarations merge with any other Partial PartyHead declarations in the same namespace into one
' class.
Namespace Global.DordaFen
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class PartyHead
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Typed as the IContainer interface, so any container implementation can be assigned; it stays
    ''' Nothing until set.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    Friend WithEvents DeleteTxt As System.Windows.Forms.TextBox
    Friend WithEvents StandardStatBttn As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ShortKeysToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ShortKeyTxt As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents LedFixedLineLabel1 As System.Windows.Forms.Label
    Friend WithEvents LedDefTaxCalculationLabel1 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents LedgerIDAutoGenerationSettingsToolStripMenuItem As ToolStripMenuItem
    ''' <summary>
    ''' WithEvents lets a method bind to this timer's events with a Handles clause; the field is
    ''' Nothing until assigned.
    ''' </summary>
    Friend WithEvents okclicktimer As Timer
    Friend WithEvents Button2 As Button
    Friend WithEvents Button7 As Button
    Friend WithEvents ExcelImportToolStripMenuItem As ToolStripMenuItem
    ''' <summary>
    ''' Each column is held in its own field, so code can reach it by name rather than by index in a
    ''' grid's Columns collection.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents DefTAXCatShortNo As DataGridViewTextBoxColumn
    Friend WithEvents LedState As DataGridViewTextBoxColumn
    Friend WithEvents LedStateID As DataGridViewTextBoxColumn
    Friend WithEvents LedLedgerType As DataGridViewTextBoxColumn
    Friend WithEvents LedDisplayName As DataGridViewTextBoxColumn
    Friend WithEvents LedDefaultSalesMan As DataGridViewTextBoxColumn
    Friend WithEvents LedShelfRent As DataGridViewTextBoxColumn
    Friend WithEvents CRIdentifier As DataGridViewTextBoxColumn
    Friend WithEvents Street As DataGridViewTextBoxColumn
    Friend WithEvents Block As DataGridViewTextBoxColumn
    Friend WithEvents Building As DataGridViewTextBoxColumn
    Friend WithEvents RoomUnit As DataGridViewTextBoxColumn
    Friend WithEvents City As DataGridViewTextBoxColumn
    Friend WithEvents CountryCode As DataGridViewTextBoxColumn
    ''' <summary>
    ''' Const, so the value 60 is substituted at each use and cannot change at run time.
    ''' </summary>
    Private Const DatabaseTimeout As Integer = 60
    ''' <summary>
    ''' Until assigned, these Boolean flags start as False, since VB initialises fields to their
    ''' type defaults.
    ''' </summary>
    Private isBusy As Boolean
    Private isDeleting As Boolean
    Private hasLoaded As Boolean
    Private balancePending As Boolean
    ''' <summary>
    ''' Starts at 0, and balanceValue likewise starts at 0D.
    ''' </summary>
    Private balanceVersion As Integer
    Private balanceValue As Decimal
    ''' <summary>
    ''' drag starts False and both mouse coordinates start at 0.
    ''' </summary>
    Private drag As Boolean
    Private mousex As Integer
    Private mousey As Integer
End Class
End Namespace
